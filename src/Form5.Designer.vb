<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(363, 63)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(22, 23)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe Print", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(363, 51)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Радиостанции Онлайн"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(75, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(224, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Радио ВАНЯ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(75, 427)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(224, 25)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Радио Джаз"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(75, 396)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(224, 25)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Милицейская Волна"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(75, 210)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(224, 25)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Радио NRJ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(75, 458)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(224, 25)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Наше Радио"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(75, 272)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(224, 25)
        Me.Button21.TabIndex = 40
        Me.Button21.Text = "Пионер FM"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(75, 241)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(224, 25)
        Me.Button23.TabIndex = 42
        Me.Button23.Text = "Радио Romantika"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(75, 334)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(224, 25)
        Me.Button24.TabIndex = 43
        Me.Button24.Text = "Радио Ultra"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(90, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(197, 16)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Выберите радиостанцию:"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(75, 365)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(224, 25)
        Me.Button37.TabIndex = 63
        Me.Button37.Text = "Радио ШОК"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(75, 303)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(224, 25)
        Me.Button10.TabIndex = 66
        Me.Button10.Text = "Релакс FM"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button2.Location = New System.Drawing.Point(363, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(22, 23)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(365, 93)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(10, 20)
        Me.TextBox1.TabIndex = 68
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(75, 117)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(224, 25)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Noise FM"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(75, 86)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(224, 25)
        Me.Button8.TabIndex = 70
        Me.Button8.Text = "Радио Рекорд"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(75, 148)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(224, 25)
        Me.Button11.TabIndex = 71
        Me.Button11.Text = "Маруся FM"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(75, 489)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(224, 25)
        Me.Button33.TabIndex = 55
        Me.Button33.Text = "Дорожное Радио"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(75, 520)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(224, 25)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Радио Шоколад"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 563)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "Radio Online"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class

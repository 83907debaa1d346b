<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.СпрятатьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбновитьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВлевоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЕToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВправоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.АнонимайзерToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФункцииToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗакрытьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1024, 600)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("https://my.mail.ru/", System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СпрятатьToolStripMenuItem, Me.ОбновитьToolStripMenuItem, Me.MToolStripMenuItem, Me.ВлевоToolStripMenuItem, Me.ЕToolStripMenuItem, Me.ВправоToolStripMenuItem, Me.АнонимайзерToolStripMenuItem, Me.ФункцииToolStripMenuItem, Me.ЗакрытьToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 1
        '
        'СпрятатьToolStripMenuItem
        '
        Me.СпрятатьToolStripMenuItem.Name = "СпрятатьToolStripMenuItem"
        Me.СпрятатьToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.СпрятатьToolStripMenuItem.Text = "Спрятать"
        '
        'ОбновитьToolStripMenuItem
        '
        Me.ОбновитьToolStripMenuItem.Image = My.Resources.Resources.refresh1
        Me.ОбновитьToolStripMenuItem.Name = "ОбновитьToolStripMenuItem"
        Me.ОбновитьToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ОбновитьToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.Enabled = False
        Me.MToolStripMenuItem.Image = My.Resources.Resources.stop1
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'ВлевоToolStripMenuItem
        '
        Me.ВлевоToolStripMenuItem.Image = My.Resources.Resources.left
        Me.ВлевоToolStripMenuItem.Name = "ВлевоToolStripMenuItem"
        Me.ВлевоToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.ВлевоToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'ЕToolStripMenuItem
        '
        Me.ЕToolStripMenuItem.Enabled = False
        Me.ЕToolStripMenuItem.Name = "ЕToolStripMenuItem"
        Me.ЕToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.ЕToolStripMenuItem.Text = "-"
        '
        'ВправоToolStripMenuItem
        '
        Me.ВправоToolStripMenuItem.Image = My.Resources.Resources.right
        Me.ВправоToolStripMenuItem.Name = "ВправоToolStripMenuItem"
        Me.ВправоToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.ВправоToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'АнонимайзерToolStripMenuItem
        '
        Me.АнонимайзерToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.АнонимайзерToolStripMenuItem.Name = "АнонимайзерToolStripMenuItem"
        Me.АнонимайзерToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.АнонимайзерToolStripMenuItem.Text = "Анонимайзер"
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.OnToolStripMenuItem.Text = "On"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.OffToolStripMenuItem.Text = "Off"
        '
        'ФункцииToolStripMenuItem
        '
        Me.ФункцииToolStripMenuItem.Name = "ФункцииToolStripMenuItem"
        Me.ФункцииToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ФункцииToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.ФункцииToolStripMenuItem.Text = "Текущая ссылка"
        '
        'ЗакрытьToolStripMenuItem
        '
        Me.ЗакрытьToolStripMenuItem.Image = My.Resources.Resources.Close1
        Me.ЗакрытьToolStripMenuItem.Name = "ЗакрытьToolStripMenuItem"
        Me.ЗакрытьToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 612)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1024, 12)
        Me.ProgressBar1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 28)
        Me.Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(0, 599)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Режим Анонимайзера"
        Me.Label1.Visible = False
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 624)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form9"
        Me.Text = "Мой Мир@Mail.Ru"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents СпрятатьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбновитьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВлевоToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЕToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВправоToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФункцииToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents АнонимайзерToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Me.podpis = New System.Windows.Forms.WebBrowser()
        Me.web_friends = New System.Windows.Forms.WebBrowser()
        Me.web_wall = New System.Windows.Forms.WebBrowser()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Notif = New System.Windows.Forms.WebBrowser()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'podpis
        '
        Me.podpis.Location = New System.Drawing.Point(2, 37)
        Me.podpis.MinimumSize = New System.Drawing.Size(20, 20)
        Me.podpis.Name = "podpis"
        Me.podpis.ScriptErrorsSuppressed = True
        Me.podpis.Size = New System.Drawing.Size(41, 30)
        Me.podpis.TabIndex = 2
        Me.podpis.Url = New System.Uri("", System.UriKind.Relative)
        '
        'web_friends
        '
        Me.web_friends.Location = New System.Drawing.Point(49, 1)
        Me.web_friends.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_friends.Name = "web_friends"
        Me.web_friends.ScriptErrorsSuppressed = True
        Me.web_friends.Size = New System.Drawing.Size(41, 30)
        Me.web_friends.TabIndex = 1
        Me.web_friends.Url = New System.Uri("", System.UriKind.Relative)
        '
        'web_wall
        '
        Me.web_wall.Location = New System.Drawing.Point(2, 1)
        Me.web_wall.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_wall.Name = "web_wall"
        Me.web_wall.ScriptErrorsSuppressed = True
        Me.web_wall.Size = New System.Drawing.Size(41, 30)
        Me.web_wall.TabIndex = 0
        Me.web_wall.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(2, 189)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = """allFriendsCount"":"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(2, 163)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = """sectionCount"":"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(2, 137)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 20)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = """allRequestsCount"":"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(2, 111)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 20)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Text = "class=""top_nav_link top_profile_link"" href=""/"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(2, 85)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(30, 20)
        Me.TextBox5.TabIndex = 7
        Me.TextBox5.Text = """"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(38, 85)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 20)
        Me.TextBox7.TabIndex = 9
        Me.TextBox7.Text = """count"":"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(38, 111)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(30, 20)
        Me.TextBox8.TabIndex = 10
        Me.TextBox8.Text = "id=""l_ph"" class=""""><a href=""/albums"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(38, 137)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(30, 20)
        Me.TextBox9.TabIndex = 11
        Me.TextBox9.Text = """"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(38, 163)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(30, 20)
        Me.TextBox10.TabIndex = 12
        Me.TextBox10.Text = ","
        '
        'Notif
        '
        Me.Notif.Location = New System.Drawing.Point(49, 37)
        Me.Notif.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Notif.Name = "Notif"
        Me.Notif.ScriptErrorsSuppressed = True
        Me.Notif.Size = New System.Drawing.Size(41, 30)
        Me.Notif.TabIndex = 13
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(237, 1)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(30, 20)
        Me.TextBox6.TabIndex = 14
        Me.TextBox6.Text = """messages"":{""count"":"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(237, 27)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(30, 20)
        Me.TextBox11.TabIndex = 15
        Me.TextBox11.Text = """friends"":{""count"":"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(237, 53)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 20)
        Me.TextBox12.TabIndex = 16
        Me.TextBox12.Text = """mentions"":{""count"":"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(237, 79)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(30, 20)
        Me.TextBox13.TabIndex = 17
        Me.TextBox13.Text = """events"":{""count"":"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(237, 105)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(30, 20)
        Me.TextBox14.TabIndex = 18
        Me.TextBox14.Text = """groups"":{""count"":"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(237, 131)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(30, 20)
        Me.TextBox15.TabIndex = 19
        Me.TextBox15.Text = """photos"":{""count"":"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(237, 152)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(30, 20)
        Me.TextBox16.TabIndex = 20
        Me.TextBox16.Text = """videos"":{""count"":"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(237, 173)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(30, 20)
        Me.TextBox17.TabIndex = 21
        Me.TextBox17.Text = """notes"":{""count"":"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(237, 194)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(30, 20)
        Me.TextBox18.TabIndex = 22
        Me.TextBox18.Text = """gifts"":{""count"":"
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 215)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Notif)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.podpis)
        Me.Controls.Add(Me.web_friends)
        Me.Controls.Add(Me.web_wall)
        Me.Name = "Form10"
        Me.Text = "Form10"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents web_wall As System.Windows.Forms.WebBrowser
    Friend WithEvents web_friends As System.Windows.Forms.WebBrowser
    Friend WithEvents podpis As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Notif As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
End Class

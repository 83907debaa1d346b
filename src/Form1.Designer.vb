<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.НовостиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РадиоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФотоДрузейToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СообщенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MailRuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроксиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СсылкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.МоиСообщенияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВыходToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НовостиToolStripMenuItem, Me.РадиоToolStripMenuItem, Me.ФотоДрузейToolStripMenuItem, Me.СообщенияToolStripMenuItem, Me.MailRuToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.ПроксиToolStripMenuItem, Me.СсылкиToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'Menu items
        '
        Me.НовостиToolStripMenuItem.Name = "НовостиToolStripMenuItem"
        Me.НовостиToolStripMenuItem.Text = "О новой версии"
        Me.РадиоToolStripMenuItem.Name = "РадиоToolStripMenuItem"
        Me.РадиоToolStripMenuItem.Text = "Радио Онлайн"
        Me.ФотоДрузейToolStripMenuItem.Name = "ФотоДрузейToolStripMenuItem"
        Me.ФотоДрузейToolStripMenuItem.Text = "Фото Друзей"
        Me.СообщенияToolStripMenuItem.Name = "СообщенияToolStripMenuItem"
        Me.СообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
        Me.MailRuToolStripMenuItem.Name = "MailRuToolStripMenuItem"
        Me.MailRuToolStripMenuItem.Text = "Мой Мир@Mail.Ru"
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        Me.ПроксиToolStripMenuItem.Name = "ПроксиToolStripMenuItem"
        Me.ПроксиToolStripMenuItem.Text = "Прокси-сервер"
        Me.СсылкиToolStripMenuItem.Name = "СсылкиToolStripMenuItem"
        Me.СсылкиToolStripMenuItem.Text = "Ссылки"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 50)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1024, 600)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Url = New System.Uri("https://m.vk.com/", System.UriKind.Absolute)
        '
        'Label1, Label4, Label5, Label9
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Друзья: "
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Друзья онлайн: "
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Подписчики: "
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(490, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Записей на стене: "
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Vkontakte Online 6.1"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.МоиСообщенияToolStripMenuItem, Me.ВыходToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.МоиСообщенияToolStripMenuItem.Name = "МоиСообщенияToolStripMenuItem"
        Me.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (0)"
        Me.ВыходToolStripMenuItem.Name = "ВыходToolStripMenuItem"
        Me.ВыходToolStripMenuItem.Text = "Выход"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 650)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Vkontakte Online 6.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents НовостиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РадиоToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФотоДрузейToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СообщенияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MailRuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроксиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СсылкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents МоиСообщенияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыходToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

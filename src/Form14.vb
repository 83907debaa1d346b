' Edits proxy settings for one internet connection and applies them through Proxies when the user
' confirms. The myConfig object mirrors the controls: each TextChanged or CheckedChanged handler
' copies its control's value into it, Load replaces it from proxy.xml and pushes its values back
' into the controls, and Disposed serializes it to the same file. Because the copy happens on
' every edit, changes made before Cancel are saved too. An empty address always ends with the
' checkbox cleared, so the saved state then records the proxy as off.
Imports System.IO
Imports System.Xml.Serialization

Public Class Form14

    'Текущее состояние
    Private myConfig As New Config
    ''' <summary>
    ''' Path of the settings file in the program's own folder; it is read in Load and overwritten in
    ''' Disposed.
    ''' </summary>
    Private myConfigFileName As String = Application.StartupPath + "\proxy.xml"

    '===== Обработчики моего интерфейса

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'Установка прокси
        If checkProxy.Checked Then
            ' With the box checked, nothing is applied unless both a connection and an address are
            ' given.
            If cmbConn.Text <> "" Then
                If textAddr.Text <> "" Then
                    Dim myProxy As String = textAddr.Text
                    If textPort.Text <> "" Then myProxy += ":" + textPort.Text
                    Proxies.SetProxy(myProxy, cmbConn.Text)
                End If
            End If
        Else
            If cmbConn.Text <> "" Then
                Proxies.UnsetProxy(cmbConn.Text)
            End If
        End If

        ' Clearing the checkbox fires checkProxy_CheckedChanged, which stores "False" in myConfig
        ' before the file is written.
        If textAddr.Text = "" Then checkProxy.Checked = False
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        If textAddr.Text = "" Then checkProxy.Checked = False
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
    ''' <summary>
    ''' opt is untyped and read late-bound, so it only needs members named proxyEnabled, proxyConn,
    ''' proxyAddr and proxyPort. If Init runs before the form is first shown, Load later overwrites
    ''' these controls with the values from proxy.xml.
    ''' </summary>
    Public Sub Init(ByVal opt)
        checkProxy.Checked = opt.proxyEnabled
        ' The list is filled only once; Load uses the same guard, so whichever of Init and Load
        ' runs first builds it.
        If cmbConn.Items.Count = 0 Then
            Dim keys() As String = My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows").OpenSubKey("CurrentVersion").OpenSubKey("Internet Settings").OpenSubKey("Connections").GetValueNames()

            For i As Integer = 0 To keys.Length - 1
                ' These two value names under the Connections key are left out of the list.
                If keys(i) = "DefaultConnectionSettings" Or keys(i) = "SavedLegacySettings" Then
                    Continue For
                End If

                cmbConn.Items.Add(keys(i))
            Next
            ' LAN is appended after the registry names, and the first item becomes the default
            ' selection.
            cmbConn.Items.Add("LAN")
            cmbConn.Text = cmbConn.Items(0)
        End If
        ' Connection, address and port are taken from opt only when it names a connection.
        If opt.proxyConn <> "" Then
            cmbConn.Text = opt.proxyConn
            textAddr.Text = opt.proxyAddr
            textPort.Text = opt.proxyPort
        End If
    End Sub

    Private Sub checkProxy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkProxy.CheckedChanged
        textAddr.Enabled = checkProxy.Checked
        textPort.Enabled = checkProxy.Checked
        ' The strings "True" and "False" are the exact forms Load compares against.
        If checkProxy.Checked = True Then myConfig.proxy_checked = "True"
        If checkProxy.Checked = False Then myConfig.proxy_checked = "False"
    End Sub

    Private Sub Form14_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Прочитали запись из конфига если такая есть

        If cmbConn.Items.Count = 0 Then
            Dim keys() As String = My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows").OpenSubKey("CurrentVersion").OpenSubKey("Internet Settings").OpenSubKey("Connections").GetValueNames()

            For i As Integer = 0 To keys.Length - 1
                If keys(i) = "DefaultConnectionSettings" Or keys(i) = "SavedLegacySettings" Then
                    Continue For
                End If

                cmbConn.Items.Add(keys(i))
            Next
            cmbConn.Items.Add("LAN")
            cmbConn.Text = cmbConn.Items(0)
        End If

        ' Enabled is set here because CheckedChanged does not fire if Load leaves the checkbox
        ' value unchanged.
        textAddr.Enabled = checkProxy.Checked
        textPort.Enabled = checkProxy.Checked

        Dim fi As New FileInfo(myConfigFileName)
        If fi.Exists Then
            Dim serializer As New XmlSerializer(GetType(Config))
            Dim reader As New StreamReader(myConfigFileName)
            ' The whole object is replaced, so any edits held in the previous myConfig are
            ' discarded.
            myConfig = serializer.Deserialize(reader)
            reader.Close()
        End If
        textAddr.Text = myConfig.adress
        textPort.Text = myConfig.port
        cmbConn.Text = myConfig.inet_conn
        ' Any other stored value leaves the checkbox as it is.
        If myConfig.proxy_checked = "True" Then checkProxy.Checked = True
        If myConfig.proxy_checked = "False" Then checkProxy.Checked = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Внимание! В имени интернет соединения выберите название вашего подключения. Например: 'Интернет Подключения(PPPoE)'. Если у вас подключение напрямую через сетевую карту то выберите 'LAN'.")

    End Sub

    Private Sub textAddr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textAddr.TextChanged
        myConfig.adress = textAddr.Text

    End Sub

    Private Sub textPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textPort.TextChanged
        myConfig.port = textPort.Text

    End Sub

    ''' <summary>
    ''' The file is written only when the form object is disposed, not when it closes.
    ''' </summary>
    Private Sub Form14_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Dim serializer As New XmlSerializer(GetType(Config))
        Dim writer As New StreamWriter(myConfigFileName)
        serializer.Serialize(writer, myConfig)
        writer.Close()
    End Sub

    Private Sub cmbConn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConn.TextChanged
        myConfig.inet_conn = cmbConn.Text
    End Sub

    Private Sub Form14_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This also covers closing through the title bar, which bypasses both button handlers.
        If textAddr.Text = "" Then checkProxy.Checked = False
    End Sub
End Class

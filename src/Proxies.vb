''' <summary>
''' Turns the proxy of one connection on or off in the current user's Internet Settings. "LAN" is
''' the network card's setting; any other name is a connection's entry under Connections.
''' </summary>
Module Proxies
    Private Const SettingsKey As String = "Software\Microsoft\Windows\CurrentVersion\Internet Settings"

    Public Sub SetProxy(ByVal proxy As String, ByVal conn As String)
        If conn = "LAN" Then
            Dim key = My.Computer.Registry.CurrentUser.CreateSubKey(SettingsKey)
            key.SetValue("ProxyEnable", 1, Microsoft.Win32.RegistryValueKind.DWord)
            key.SetValue("ProxyServer", proxy)
            key.Close()
        Else
            WriteConnection(conn, 3, proxy)
        End If
    End Sub

    Public Sub UnsetProxy(ByVal conn As String)
        If conn = "LAN" Then
            Dim key = My.Computer.Registry.CurrentUser.CreateSubKey(SettingsKey)
            key.SetValue("ProxyEnable", 0, Microsoft.Win32.RegistryValueKind.DWord)
            key.Close()
        Else
            WriteConnection(conn, 1, "")
        End If
    End Sub

    ''' <summary>
    ''' A connection's entry: version 0x46, a counter, the flags (1 direct, 3 direct and proxy), the
    ''' length-prefixed proxy server, then empty bypass list and script address.
    ''' </summary>
    Private Sub WriteConnection(ByVal conn As String, ByVal flags As Integer, ByVal proxy As String)
        Dim data As New List(Of Byte)
        data.AddRange(BitConverter.GetBytes(&H46))
        data.AddRange(BitConverter.GetBytes(0))
        data.AddRange(BitConverter.GetBytes(flags))
        data.AddRange(BitConverter.GetBytes(proxy.Length))
        data.AddRange(System.Text.Encoding.ASCII.GetBytes(proxy))
        data.AddRange(New Byte(39) {})
        Dim key = My.Computer.Registry.CurrentUser.CreateSubKey(SettingsKey + "\Connections")
        key.SetValue(conn, data.ToArray(), Microsoft.Win32.RegistryValueKind.Binary)
        key.Close()
    End Sub
End Module

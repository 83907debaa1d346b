''' <summary>
''' Proxy settings of Form14, saved to and read from proxy.xml with XmlSerializer.
''' </summary>
Public Class Config
    Public adress As String
    Public port As String
    Public inet_conn As String
    Public proxy_checked As String
End Class

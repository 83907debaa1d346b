' Scrapes counters from pages loaded in this form's WebBrowser controls and shows them in Form1's
' title, labels, menu items and tray balloon. Before each request, a control's Navigating handler
' sets a browser user-agent string through urlmon. Its DocumentCompleted handler then cuts values
' out of the page HTML: it finds a marker held in a TextBox, skips a fixed number of characters
' and reads up to a terminator. Profile values are public strings parsed only while empty, while
' each notification category keeps a last-announced count so a balloon appears only when that
' count rises. Every extraction sits in its own Try with an empty Catch, so a failed parse leaves
' the earlier value and the later blocks still run.
Imports System.Runtime.InteropServices
Public Class Form10

    ''' <summary>
    ''' These six public strings use "" to mean not yet read. Each DocumentCompleted handler parses
    ''' a value only while it is empty, so once set it stays until something clears it, and only id
    ''' and login are ever cleared, in web_wall_Navigating.
    ''' </summary>
    Public board As String = ""
    Public login As String = ""
    Public id As String = ""
    Public friends As String = ""
    Public podpisch As String = ""
    Public friends_online As String = ""
  
    ''' <summary>
    ''' Each category pairs the last parsed text with the highest count already announced. The text
    ''' starts as "0" and the count at 0, so the first positive count seen produces a balloon.
    ''' </summary>
    Private messages As String = "0"
    Private messages_count As Integer = 0
    Private friends1 As String = "0"
    Private friends1_count As Integer = 0
    Private mentions As String = "0"
    Private mentions_count As Integer = 0
    Private events1 As String = "0"
    Private events1_count As Integer = 0
    Private groups As String = "0"
    Private groups_count As Integer = 0
    Private photos As String = "0"
    Private photos_count As Integer = 0
    Private videos As String = "0"
    Private videos_count As Integer = 0
    Private notes As String = "0"
    Private notes_count As Integer = 0
    Private gifts As String = "0"
    Private gifts_count As Integer = 0

    ''' <summary>
    ''' Option code passed to UrlMkSetSessionOption to select the user-agent setting.
    ''' </summary>
    Private Const URLMON_OPTION_USERAGENT As Integer = &H10000001
    Private Declare Function UrlMkSetSessionOption Lib "urlmon.dll" (ByVal dwOption As Integer, _
    ByVal pBuffer As String, ByVal dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer

    ''' <summary>
    ''' Sets the user agent for the process's urlmon session, which the WebBrowser controls use for
    ''' their requests. The length passed is the .NET character count of Agent. Because the setting
    ''' belongs to the session rather than one control, whichever agent was set most recently is the
    ''' one in effect.
    ''' </summary>
    Public Sub ChangeUserAgent(ByVal Agent As String)

        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, Agent, Agent.Length, 0)

    End Sub

    Private Sub web_wall_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_wall.DocumentCompleted
        Try
            ' Pattern used throughout: IndexOf finds the marker text held in a TextBox, Substring
            ' drops everything before it, a fixed skip moves past the marker, and the value runs
            ' up to the terminator. Example: a marker at index 500 moves to 0, Substring(8) lands
            ' on the value, and a terminator 3 characters later yields a 3-character value. A
            ' missing marker gives IndexOf -1, Substring throws, and the empty Catch leaves the
            ' field "".
            If board = "" Then
                Dim vvodret As String
                vvodret = web_wall.DocumentText()
                vvodret = vvodret.Substring(vvodret.IndexOf(TextBox7.Text))
                vvodret = vvodret.Substring(8)
                board = vvodret.Substring(0, vvodret.IndexOf(TextBox10.Text))
            End If
        Catch
        End Try

        Try
            If id = "" Then
                Dim vvodret As String
                vvodret = web_wall.DocumentText()
                vvodret = vvodret.Substring(vvodret.IndexOf(TextBox8.Text))
                vvodret = vvodret.Substring(35)
                id = vvodret.Substring(0, vvodret.IndexOf(TextBox9.Text))
            End If
        Catch
        End Try

        Try
            If login = "" Then
                Dim vvodret As String
                vvodret = web_wall.DocumentText()
                vvodret = vvodret.Substring(vvodret.IndexOf(TextBox4.Text))
                vvodret = vvodret.Substring(45)
                login = vvodret.Substring(0, vvodret.IndexOf(TextBox5.Text))
            End If
        Catch
        End Try
        ' The placeholder makes login and id non-empty, so later DocumentCompleted events skip
        ' their parse until web_wall_Navigating clears them again.
        If login = "" Then login = "Не определен"
        If id = "" Then id = "Не определен"

        Form1.Text = "Vkontakte Online 6.1 - Ваш Login: " & login & " Ваш Id: " & id

        ' board is never cleared in this class, so the wall count shown stays the first one
        ' parsed.
        Form1.Label9.Text = "Записей на стене: " & board

    End Sub

    Private Sub web_wall_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles web_wall.Navigating
      ChangeUserAgent("Mozilla/5.0 (Windows NT 10.0; WOW64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/58.0.3029.110 Safari/537.36")

        ' Clearing id and login before the new page loads re-arms the guarded parsing in
        ' web_wall_DocumentCompleted for that page.
        id = ""
        login = ""
        Dim vvodret As String
        vvodret = web_wall.DocumentText()
        vvodret = vvodret.Substring(vvodret.IndexOf(""))
        vvodret = vvodret.Substring(0)
        id = vvodret.Substring(0, vvodret.IndexOf(""))
        login = vvodret.Substring(0, vvodret.IndexOf(""))

    End Sub
    ''' <summary>
    ''' The friends, subscriber and notification pages all get this same Firefox agent string, while
    ''' the wall page gets a Chrome one.
    ''' </summary>
    Private Sub web_friends_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles web_friends.Navigating
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub

    Private Sub podpis_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles podpis.Navigating
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub

    Private Sub web_friends_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web_friends.DocumentCompleted
        Try
            ' Both friend values end at the first comma after the skip. If either parse fails, its
            ' label below shows the empty string.
            If friends = "" Then
                Dim v1 As String
                v1 = web_friends.DocumentText()
                v1 = v1.Substring(v1.IndexOf(TextBox1.Text))
                v1 = v1.Substring(18)
                friends = v1.Substring(0, v1.IndexOf(","))
            End If
        Catch
        End Try

        Try
            If friends_online = "" Then
                Dim v8 As String
                v8 = web_friends.DocumentText()
                v8 = v8.Substring(v8.IndexOf(TextBox2.Text))
                v8 = v8.Substring(15)
                friends_online = v8.Substring(0, v8.IndexOf(","))

            End If
        Catch
        End Try
        ' The labels are rewritten on every completed load, even when nothing new was parsed.
        Form1.Label1.Text = "Друзья: " & friends
        Form1.Label4.Text = "Друзья онлайн: " & friends_online
    End Sub

    Private Sub podpis_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles podpis.DocumentCompleted
        Try
            ' Parsed once and ending at the first comma; the label below shows "" if the marker
            ' was never found.
            If podpisch = "" Then
                Dim v2 As String
                v2 = podpis.DocumentText()
                v2 = v2.Substring(v2.IndexOf(TextBox3.Text))
                v2 = v2.Substring(19)
                podpisch = v2.Substring(0, v2.IndexOf(","))
            End If
        Catch
        End Try
        Form1.Label5.Text = "Подписчики: " & podpisch
    End Sub

    Private Sub Notif_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles Notif.Navigating
        ChangeUserAgent("Mozilla/5.0 (Windows NT 6.3; Win64; x64; rv:70.0) Gecko/20100101 Firefox/70.0")
    End Sub

    Private Sub Notif_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Notif.DocumentCompleted
        ' Unlike the profile values, notification counts are re-parsed on every completed load,
        ' and each value ends at the first closing brace.
        Try
            Dim ver1 As String
            ver1 = Notif.DocumentText()
            ver1 = ver1.Substring(ver1.IndexOf(TextBox11.Text))
            ver1 = ver1.Substring(19)
            friends1 = ver1.Substring(0, ver1.IndexOf("}"))
            ' A balloon shows only when the count exceeds the last announced one. Example: loads
            ' returning 3, 3, 2, 0, 1 give a balloon at 3, nothing for the second 3 or for 2 (the
            ' stored count stays 3), a reset at 0, and a balloon at 1. Non-numeric text makes CInt
            ' throw, and the Catch skips the category.
            If CInt(friends1) > friends1_count Then
                friends1_count = CInt(friends1)
                ' All categories write the same NotifyIcon1 properties. When several counts rise
                ' on one load, each later block replaces the balloon text set by an earlier one.
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & friends1 & " новых друзей"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые друзья"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf friends1 = "0" Then
                friends1_count = 0
            End If
        Catch
        End Try

        Try
            Dim ver2 As String
            ver2 = Notif.DocumentText()
            ver2 = ver2.Substring(ver2.IndexOf(TextBox6.Text))
            ' 20 is TextBox6's marker length. The offsets in the blocks below (20, 18, 18, 18, 18,
            ' 17, 17) likewise match their own markers.
            ver2 = ver2.Substring(20)
            messages = ver2.Substring(0, ver2.IndexOf("}"))
            If CInt(messages) > messages_count Then
                messages_count = CInt(messages)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & messages & " новых сообщений"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые сообщения"
                ' Only the messages category also updates Form1's two menu items. Nothing here
                ' resets their text when messages return to "0", so they keep the last announced
                ' count.
                Form1.СообщенияToolStripMenuItem.Text = "Новые сообщения (" & messages & ")"
                Form1.МоиСообщенияToolStripMenuItem.Text = "Новые сообщения (" & messages & ")"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf messages = "0" Then
                messages_count = 0
            End If
        Catch
        End Try

        Try
            Dim ver3 As String
            ver3 = Notif.DocumentText()
            ver3 = ver3.Substring(ver3.IndexOf(TextBox12.Text))
            ver3 = ver3.Substring(20)
            mentions = ver3.Substring(0, ver3.IndexOf("}"))
            If CInt(mentions) > mentions_count Then
                mentions_count = CInt(mentions)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & mentions & " новых уведомлений"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые уведомления"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf mentions = "0" Then
                mentions_count = 0
            End If
        Catch
        End Try

        Try
            Dim ver4 As String
            ver4 = Notif.DocumentText()
            ver4 = ver4.Substring(ver4.IndexOf(TextBox13.Text))
            ver4 = ver4.Substring(18)
            events1 = ver4.Substring(0, ver4.IndexOf("}"))
            If CInt(events1) > events1_count Then
                events1_count = CInt(events1)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & events1 & " новых событий"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые события"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf events1 = "0" Then
                events1_count = 0

            End If
        Catch
        End Try

        Try

            Dim ver5 As String
            ver5 = Notif.DocumentText()
            ver5 = ver5.Substring(ver5.IndexOf(TextBox14.Text))
            ver5 = ver5.Substring(18)
            groups = ver5.Substring(0, ver5.IndexOf("}"))
            If CInt(groups) > groups_count Then
                groups_count = CInt(groups)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & groups & " новых сообществ"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые сообщества"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf groups = "0" Then
                groups_count = 0
            End If
        Catch
        End Try

        Try

            Dim ver6 As String
            ver6 = Notif.DocumentText()
            ver6 = ver6.Substring(ver6.IndexOf(TextBox15.Text))
            ver6 = ver6.Substring(18)
            photos = ver6.Substring(0, ver6.IndexOf("}"))
            If CInt(photos) > photos_count Then
                photos_count = CInt(photos)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & photos & " новых фото с вами"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые фото с вами"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf photos = "0" Then
                photos_count = 0
            End If
        Catch
        End Try

        Try

            Dim ver7 As String
            ver7 = Notif.DocumentText()
            ver7 = ver7.Substring(ver7.IndexOf(TextBox16.Text))
            ver7 = ver7.Substring(18)
            videos = ver7.Substring(0, ver7.IndexOf("}"))
            If CInt(videos) > videos_count Then
                videos_count = CInt(videos)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & videos & " новых видео с вами"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые видео с вами"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf videos = "0" Then
                videos_count = 0
            End If
        Catch
        End Try

        Try

            Dim ver8 As String
            ver8 = Notif.DocumentText()
            ver8 = ver8.Substring(ver8.IndexOf(TextBox17.Text))
            ver8 = ver8.Substring(17)
            notes = ver8.Substring(0, ver8.IndexOf("}"))
            If CInt(notes) > notes_count Then
                notes_count = CInt(notes)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & notes & " новых заметок"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые заметки"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf notes = "0" Then
                notes_count = 0
            End If
        Catch
        End Try

        Try

            Dim ver9 As String
            ver9 = Notif.DocumentText()
            ver9 = ver9.Substring(ver9.IndexOf(TextBox18.Text))
            ver9 = ver9.Substring(17)
            ' Gifts is checked last, so its balloon text is the one left showing when several
            ' categories change on the same load.
            gifts = ver9.Substring(0, ver9.IndexOf("}"))
            If CInt(gifts) > gifts_count Then
                gifts_count = CInt(gifts)
                Form1.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                Form1.NotifyIcon1.BalloonTipText = "Появилось " & gifts & " новых подарков"
                Form1.NotifyIcon1.BalloonTipTitle = "Новые подарки"
                Form1.NotifyIcon1.ShowBalloonTip(20)
            ElseIf gifts = "0" Then
                gifts_count = 0
            End If
        Catch
        End Try

    End Sub
End Class

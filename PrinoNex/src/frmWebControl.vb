''' <summary>
''' Full-screen form whose browser wb either posts form-encoded data to the shop server's account
''' page or any URL, or opens the default page with a mode value.
''' </summary>
Public Class frmWebControl

    Public Sub gotoAccount(ByVal postData As String)
        ' ASCII encoding turns non-ASCII characters into '?', so postData should already be
        ' URL-encoded; passing a body makes Navigate send a POST.
        Dim buffer() As Byte = System.Text.Encoding.ASCII.GetBytes(postData)
        wb.Navigate(My.Settings.ServeurBoutique & "account.aspx", "", buffer, "Content-Type: application/x-www-form-urlencoded" _
            & System.Environment.NewLine)
    End Sub

    Public Sub gotoDefault(ByVal mode As String)
        ' mode is appended as given, without escaping.
        wb.Navigate(My.Settings.ServeurBoutique & "default.aspx?site_id=20&lang=fr&mode=" & mode)
    End Sub

    Private Sub wb_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted

    End Sub

    Public Sub gotoURL(ByVal url As String, ByVal postData As String)
        Dim buffer() As Byte = System.Text.Encoding.ASCII.GetBytes(postData)
        wb.Navigate(url, "", buffer, "Content-Type: application/x-www-form-urlencoded" _
                        & System.Environment.NewLine)


    End Sub
    Public Sub New()
        Me.InitializeComponent()
        ' Sizing after InitializeComponent overrides any designer size.
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height

    End Sub
End Class

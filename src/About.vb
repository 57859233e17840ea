' Checks once, shortly after the form opens, whether a newer version is published. Load turns on a
' timer, and its first tick runs the check and then turns the timer off. The check first probes
' the version XML address with a web request, then reads the same file with an XmlTextReader. It
' compares each LastVersion attribute it reads with the version label's text and sets the status
' text, loader image and colours. If either step fails, it shows an error message instead.
Imports System.Net
Imports System.Xml

Public Class About
    Dim LastVersion As String

    ''' <summary>
    ''' Shows the animated loader, which every outcome of ReadUpdate replaces with the static image.
    ''' </summary>
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        vNumber.ForeColor = Color.Black
        LinkLabel1.ForeColor = Color.Black
        pLoader.Image = My.Resources.ajax_loader2
    End Sub

    Private Function UrlIsValid(ByVal url As String) As Boolean
        Dim result As Boolean = False
        If url.ToLower.StartsWith("www.") Then
            url = "http://" & url
        End If
        Dim Response As HttpWebResponse = Nothing
        Try
            Dim Request As HttpWebRequest = DirectCast(WebRequest.Create(url), HttpWebRequest)
            Response = Request.GetResponse()
            result = True
        Catch ex As Exception
            result = False
        Finally
            ' Closing the response in Finally releases the connection on both outcomes.
            If Response IsNot Nothing Then
                Response.Close()
            End If
        End Try
        Return result
    End Function

    Private Sub ReadUpdate()
        ' Any failure of the probe takes the Else branch and shows the same message as a parse
        ' failure.
        If UrlIsValid("http://www.notes-site.example/jubiho/version.xml") = True Then
            Try
                Using reader As New XmlTextReader("http://www.notes-site.example/jubiho/version.xml")
                    ' A DOCTYPE in the file raises an exception, which the Catch shows as an error.
                    reader.DtdProcessing = DtdProcessing.Prohibit
                    reader.Read()
                    While Not (reader.EOF)
                        reader.Read()
                        ' IsStartElement skips whitespace and declarations. The loop keeps going
                        ' over consecutive start elements, so the last one read sets the message,
                        ' and it stops at the first other node.
                        If reader.IsStartElement Then
                            LastVersion = reader.GetAttribute("LastVersion")
                            reader.Read()
                            If LastVersion = vNumber.Text Then
                                vInformation.Text = "Jubiho is up to date"
                                pLoader.Image = My.Resources.static_load
                                vNumber.ForeColor = Color.Black
                            Else
                                vInformation.Text = "New version is out! Visit the Web site and download"
                                pLoader.Image = My.Resources.static_load
                                vNumber.ForeColor = Color.Red
                            End If
                        Else
                            Exit While
                        End If
                    End While
                End Using
            Catch e As Exception
                pLoader.Image = My.Resources.static_load
                vInformation.ForeColor = Color.Red
                vInformation.Text = "An error occured while checking the update"
            End Try
        Else
            pLoader.Image = My.Resources.static_load
            vInformation.ForeColor = Color.Red
            vInformation.Text = "An error occured while checking the update"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Running the check on the tick lets the form finish loading before the blocking web calls
        ' start.
        ReadUpdate()
        Timer1.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.notes-site.example/jubiho")
    End Sub
End Class

' Recomputes a class value shown in Label77 whenever one of four drop-down lists changes, and
' checks online whether a newer release of the application exists. Each list handler writes its
' own integer weight into one label (Label50, Label49, Label48 or Label47). It then subtracts the
' sum of those four labels plus Label80 and Label79 from 6 and clamps the result to 1..6. The
' labels are state shared by every handler, so each result depends on the last choice made in
' every list. Three link labels open the same web address, and Button1 downloads a text file and
' compares it with the running version.
Partial Public Class Form1

    ''' <summary>
    ''' Maps the chosen item to a weight in Label50: items 0 to 4 give 2, 1, 1, 0, 0. Any other
    ''' index, such as -1 when the selection is cleared, changes neither Label50 nor Label77.
    ''' </summary>
    Private Sub vyberp_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_3.SelectedIndexChanged

        If vyberp_3.SelectedIndex = 0 Then
            ' The weight must be written before the sum, because the sum reads Label50 back from
            ' its text. Reversing the two steps would compute the class from the previous choice.
            Label50.Text = "2"
            ' Every weight label, including Label80 and Label79, which these handlers never write,
            ' must hold text that CDbl can parse, or this throws InvalidCastException. Example:
            ' Label50 = 2 and all others 0 gives 6 - 2 = 4.
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            ' The clamp parses the text just written, so a result such as 6 - 7 = -1 is stored
            ' first and then replaced by 1. For example, weights 2, 1, 1, 1 in Label50, Label49,
            ' Label48 and Label47, with 2 in Label80, give -1, which is shown as 1.
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            ' This bound is reached only when the weights sum to less than zero. For example,
            ' Label48 = -1 with all other weights 0 gives 7, which is shown as 6.
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_3.SelectedIndex = 1 Then
            Label50.Text = "1"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_3.SelectedIndex = 2 Then
            Label50.Text = "1"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_3.SelectedIndex = 3 Then
            Label50.Text = "0"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_3.SelectedIndex = 4 Then
            Label50.Text = "0"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        End If


    End Sub

    ''' <summary>
    ''' Index 0 sets Label49 to 1 and index 1 sets it to 0, so this list can lower the class by at
    ''' most one step. The recompute and clamp are the same as in the other handlers.
    ''' </summary>
    Private Sub vyberp_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_4.SelectedIndexChanged
        If vyberp_4.SelectedIndex = 0 Then
            Label49.Text = "1"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_4.SelectedIndex = 1 Then
            Label49.Text = "0"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets both the weight in Label48 and a matching description in Label41. The description is
    ''' set to a single space for the last item, so that label keeps its layout instead of showing
    ''' stale text.
    ''' </summary>
    Private Sub vyberp_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_5.SelectedIndexChanged

        If vyberp_5.SelectedIndex = 0 Then
            Label48.Text = "1"
            Label41.Text = "Obchodní výlohy, reklamy, sportoviště, nádraží, skladiště"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_5.SelectedIndex = 1 Then
            Label48.Text = "0"
            Label41.Text = "Běžná situace"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_5.SelectedIndex = 2 Then
            ' This and the last choice of vyberp_2 are the only negative weights in the lists, so
            ' they are the choices that can raise the class above 6 - (other weights).
            Label48.Text = "-1"
            Label41.Text = " "
            ' With Label48 = -1 and every other weight 0 the sum is -1, so the class becomes 6 -
            ' (-1) = 7 before the clamp brings it back to 6.
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 sets Label47 to 1 and index 1 sets it to 0, then the class is recomputed from all
    ''' six weight labels.
    ''' </summary>
    Private Sub vyberp_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vyberp_6.SelectedIndexChanged


        If vyberp_6.SelectedIndex = 0 Then
            Label47.Text = "1"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        ElseIf vyberp_6.SelectedIndex = 1 Then
            Label47.Text = "0"
            Label77.Text = 6 - (CDbl(Label80.Text) + CDbl(Label79.Text) + CDbl(Label50.Text) + CDbl(Label49.Text) + CDbl(Label48.Text) + CDbl(Label47.Text))
            If CDbl(Label77.Text) < 1 Then
                Label77.Text = "1"
            End If
            If CDbl(Label77.Text) > 6 Then
                Label77.Text = "6"
            End If
        End If
    End Sub


    ''' <summary>
    ''' LinkLabel2, LinkLabel3 and LinkLabel4 all start the same address through Process.Start, so
    ''' changing the target means editing all three handlers.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

    Private Sub Label39_Click(sender As Object, e As EventArgs) Handles Label39.Click

    End Sub

    Private Sub Label52_Click(sender As Object, e As EventArgs) Handles Label52.Click

    End Sub

    Private Sub Label53_Click(sender As Object, e As EventArgs) Handles Label53.Click

    End Sub

    Private Sub Label54_Click(sender As Object, e As EventArgs) Handles Label54.Click

    End Sub

    Private Sub Label55_Click(sender As Object, e As EventArgs) Handles Label55.Click

    End Sub

    Private Sub Label56_Click(sender As Object, e As EventArgs) Handles Label56.Click

    End Sub

    Private Sub Label57_Click(sender As Object, e As EventArgs) Handles Label57.Click

    End Sub

    Private Sub Label58_Click(sender As Object, e As EventArgs) Handles Label58.Click

    End Sub

    Private Sub Label60_Click(sender As Object, e As EventArgs) Handles Label60.Click

    End Sub

    Private Sub Label61_Click(sender As Object, e As EventArgs) Handles Label61.Click

    End Sub

    Private Sub Label62_Click(sender As Object, e As EventArgs) Handles Label62.Click

    End Sub

    Private Sub Label63_Click(sender As Object, e As EventArgs) Handles Label63.Click

    End Sub

    Private Sub Label64_Click(sender As Object, e As EventArgs) Handles Label64.Click

    End Sub

    Private Sub Label66_Click(sender As Object, e As EventArgs) Handles Label66.Click

    End Sub

    Private Sub Label67_Click(sender As Object, e As EventArgs) Handles Label67.Click

    End Sub

    Private Sub Label68_Click(sender As Object, e As EventArgs) Handles Label68.Click

    End Sub

    Private Sub Label69_Click(sender As Object, e As EventArgs) Handles Label69.Click

    End Sub

    Private Sub Label70_Click(sender As Object, e As EventArgs) Handles Label70.Click

    End Sub

    Private Sub Label71_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label72_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label73_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label59_Click(sender As Object, e As EventArgs) Handles Label59.Click

    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

    Private Sub Label38_Click(sender As Object, e As EventArgs) Handles Label38.Click

    End Sub

    ''' <summary>
    ''' Compares the running version with the text of a file on the web server and reports the
    ''' outcome in a message box.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' IsAvailable only tells whether any network connection is up, not whether the server
        ' answers. The request below can therefore still fail, which the Try block handles.
        If My.Computer.Network.IsAvailable Then
            Dim objReq As Net.HttpWebRequest
            Dim objResp As Net.HttpWebResponse
            Dim objReader As IO.StreamReader
            Dim sVersionFile As String
            ' WebRequest.Create only builds the request object; nothing is sent until GetResponse
            ' is called.
            objReq = CType(System.Net.WebRequest.Create("http://www.vendor-site.example/x.txt"), System.Net.HttpWebRequest)
            ' GetResponse throws WebException when the host cannot be reached or the server
            ' answers with an error status; that is reported like a missing connection.
            Try
                objResp = CType(objReq.GetResponse(), System.Net.HttpWebResponse)
            Catch ex As Net.WebException
                MsgBox("Žádné připojeni k internetu!")
                Exit Sub
            End Try
            ' The response is closed once read, so that its connection is free for the next check.
            objReader = New IO.StreamReader(objResp.GetResponseStream())

            ' ReadToEnd takes the whole body as one string, so the file may hold more than a
            ' single version line.
            sVersionFile = objReader.ReadToEnd
            objResp.Close()
            ' This is a substring test. The application counts as current if its ProductVersion
            ' occurs anywhere in the downloaded text; for example, a file listing several versions
            ' matches when any of them is this one.
            If sVersionFile.Contains(Application.ProductVersion) Then
                MsgBox("Používáte aktuální verzi aplikace")
            Else
                MsgBox("Nová verze aplikace je k dispozici na www.vendor-site.example")
            End If
        Else
            ' Same message as for a failed request, so the user sees one outcome whether the
            ' network is down or the server cannot be reached.
            MsgBox("Žádné připojeni k internetu!")
        End If
    End Sub
End Class

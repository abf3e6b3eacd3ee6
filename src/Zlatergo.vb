''' <summary>
''' Provides a small web browser form in which each button or menu handler acts directly on the
''' single WebBrowser1 control. The history, current page and pending loads all live in that
''' control, so the handlers share no other state and need no call order. Typed addresses come from
''' TextBox1 and search terms from TextBox2, and the close menu item ends the process only after a
''' Yes answer.
''' </summary>
Public Class Zlatergo


    ' ----------------------------LOAD -------------------------------
    Private Sub zlatergo_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub


    ' ---------------------------FUNCTIONS | acceder a tous le site de navigation-------------------------------------
    Private Sub gohome_Click(sender As Object, e As EventArgs) Handles gohome.Click
        ' au click de mon bouton
        WebBrowser1.GoHome()

    End Sub

    Private Sub goback_Click(sender As Object, e As EventArgs) Handles goback.Click
        ' GoBack walks the control's own history and returns False without navigating when there
        ' is no earlier page.
        WebBrowser1.GoBack()

    End Sub

    Private Sub goforward_Click(sender As Object, e As EventArgs) Handles goforward.Click
        ' Like GoBack, this returns False and does nothing when there is no forward entry.
        WebBrowser1.GoForward()

    End Sub

    Private Sub refresh_Click(sender As Object, e As EventArgs) Handles refresh.Click
        WebBrowser1.Refresh()

    End Sub

    Private Sub gostop_Click(sender As Object, e As EventArgs) Handles gostop.Click
        ' Stop cancels a pending load, leaving whatever part of the page has already arrived.
        WebBrowser1.Stop()
    End Sub

    Private Sub google_Click(sender As Object, e As EventArgs) Handles google.Click
        WebBrowser1.Navigate("http://google.be/")

    End Sub

    Private Sub searchgoogle_Click(sender As Object, e As EventArgs) Handles searchgoogle.Click
        ' EscapeDataString percent-encodes the search text so it cannot break the query, for
        ' example "a&b c" becomes "a%26b%20c". Empty text sends an empty q value.
        WebBrowser1.Navigate("http://www.google.com/search?hl=fr&q=" + Uri.EscapeDataString(TextBox2.Text)) 'navigation par TEXTBOX
    End Sub

    Private Sub rechercher_Click(sender As Object, e As EventArgs) Handles rechercher.Click
        ' The typed text is passed unchanged, with no escaping and no scheme added here.
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted


    End Sub

    ' -------------------------------------------SORTIE-------------------------------------------------
    Private Sub FermerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FermerToolStripMenuItem.Click
        ' creation d'une boite de msg pour confirmer la sortie du programme

        If MsgBox("Souhaitez-vous vraiment fermer Zlatero ?", vbYesNo + vbQuestion, "Fermer Zlatergo") = vbYes Then
            End
        End If

    End Sub

    ' --------------------------------------------------RESEAUX SOCIAUX--------------------------------------------------------------
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Buttons 9 and 10 open fixed social media pages and read no input.
        WebBrowser1.Navigate("https://www.youtube.com/channel/UCexampleexampleexample0")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        WebBrowser1.Navigate("https://twitter.com/exampleauthor")

    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub
End Class

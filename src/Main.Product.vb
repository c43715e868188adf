Partial Class Main
    ' This build is the trial: levels 3 to 6 stay locked.
    Public Const IS_TRIAL_VERSION As Boolean = True

    ''' <summary>
    ''' Puts the program's name and description in place of the designer's placeholders.
    ''' </summary>
    Sub INIT_OBRILIN()
        Me.Text = "Multiply In Your Head"
        lblTITLE.Text = Me.Text
        lblShortDesc.Text = "Multiply two numbers in your head, type the answer and press Enter."
    End Sub

    ''' <summary>
    ''' Opens the address that lblURL shows through the system's URL handler.
    ''' </summary>
    Sub OPEN_ORDERING_URL()
        Process.Start("xdg-open", lblURL.Text)
    End Sub
End Class

''' <summary>
''' Splits an address across four text boxes and tidies their text as the user types. Focus moves
''' forward from box one toward box four when a box reaches its MaxLength or a dot is typed, and the
''' dot is stripped from the box it landed in. Only the fourth box's handler writes the joined
''' dotted text to LOCIP, so an edit to boxes one to three alone leaves LOCIP unchanged.
''' </summary>
Public Class UserControl1

    Private Sub TxtIp1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp1.GotFocus
        ' Selecting everything on focus lets the next keystroke replace the old value instead of
        ' appending to it.
        TxtIp1.SelectAll()
    End Sub

    Private Sub TxtIp1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp1.TextChanged
        ' With a MaxLength of 3, typing "192" fills the box and jumps to TxtIp2. This check runs
        ' before the dot handling, so "19." also jumps here first and is then trimmed below.
        If TxtIp1.Text.Length = TxtIp1.MaxLength Then
            TxtIp2.Select()
        End If

        Dim strIn As String
        strIn = TxtIp1.Text

        Dim intDotPos As Integer
        intDotPos = InStr(strIn, ".") 'Find first char .

        If intDotPos > 0 Then

            ' The dot itself is dropped, wherever it was typed: "19." and "1.9" both turn into "19".
            strIn = Strings.Left(strIn, intDotPos - 1) + Mid(strIn, intDotPos + 1)
            ' Assigning Text raises TextChanged again. The nested call sees the shortened text, so
            ' if several dots were pasted, each nested pass removes one more.
            TxtIp1.Text = strIn
            TxtIp2.Select()

        End If

    End Sub

    Private Sub TxtIp2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp2.GotFocus
        TxtIp2.SelectAll()
    End Sub

    Private Sub TxtIp2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp2.TextChanged
        If TxtIp2.Text.Length = TxtIp2.MaxLength Then
            TxtIp3.Select()
        End If
        Dim strIn As String
        strIn = TxtIp2.Text

        Dim intDotPos As Integer
        intDotPos = InStr(strIn, ".") 'Find first char .

        If intDotPos > 0 Then

            strIn = Strings.Left(strIn, intDotPos - 1) + Mid(strIn, intDotPos + 1)
            TxtIp2.Text = strIn
            TxtIp3.Select()

        End If
    End Sub

    Private Sub TxtIp3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp3.GotFocus
        TxtIp3.SelectAll()
    End Sub

    Private Sub TxtIp3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp3.TextChanged
        If TxtIp3.Text.Length = TxtIp3.MaxLength Then
            TxtIp4.Select()
        End If

        Dim strIn As String
        strIn = TxtIp3.Text

        Dim intDotPos As Integer
        intDotPos = InStr(strIn, ".") 'Find first char .

        If intDotPos > 0 Then

            strIn = Strings.Left(strIn, intDotPos - 1) + Mid(strIn, intDotPos + 1)
            TxtIp3.Text = strIn
            TxtIp4.Select()

        End If
    End Sub

    Private Sub TxtIp4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp4.GotFocus
        TxtIp4.SelectAll()
    End Sub

    ''' <summary>
    ''' Unlike the other boxes, this one has no length jump, since there is no box after it.
    ''' </summary>
    Private Sub TxtIp4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIp4.TextChanged
        ' Built before any dot is stripped, so a typed dot would show up in LOCIP here. Assigning
        ' TxtIp4.Text below re-enters this handler and rebuilds LOCIP from the cleaned text.
        LOCIP.Text = TxtIp1.Text + "." + TxtIp2.Text + "." + TxtIp3.Text + "." + TxtIp4.Text

        Dim strIn As String
        strIn = TxtIp4.Text

        Dim intDotPos As Integer
        intDotPos = InStr(strIn, ".") 'Find first char .
        If intDotPos > 0 Then
            strIn = Strings.Left(strIn, intDotPos - 1) + Mid(strIn, intDotPos + 1)
            TxtIp4.Text = strIn
            LOCIP.Text = TxtIp1.Text + "." + TxtIp2.Text + "." + TxtIp3.Text + "." + TxtIp4.Text
        End If

    End Sub
End Class

Public Class UserControl1Tests

    ' Puts the control on a shown Form, as the program hosts it, so that focus and selection work.
    Private Function ShowControl() As UserControl1
        Dim frmHost As New Form
        Dim ctlIp As New UserControl1
        frmHost.Controls.Add(ctlIp)
        frmHost.Show()
        Application.DoEvents()
        Return ctlIp
    End Function

    ' Types at the caret of the focused part, one character at a time.
    Private Sub TypeInto(ByVal txtPart As TextBox, ByVal strKeys As String)
        txtPart.Select()
        Application.DoEvents()
        For Each chKey As Char In strKeys
            txtPart.SelectedText = chKey
        Next
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ThirdCharacterMovesFocusToNextPart()
        Dim ctlIp = ShowControl()
        Dim txtParts() = {ctlIp.TxtIp1, ctlIp.TxtIp2, ctlIp.TxtIp3, ctlIp.TxtIp4}
        For i = 0 To 2
            TypeInto(txtParts(i), "19")
            Assert.True(txtParts(i).Focused)
            txtParts(i).SelectedText = "2"
            Application.DoEvents()
            Assert.True(txtParts(i + 1).Focused, "part " & (i + 2) & " has focus")
        Next
        ctlIp.ParentForm.Close()
    End Sub

    <Fact>
    Public Sub DotInPartsOneToThreeIsDroppedAndFocusMovesOn()
        Dim ctlIp = ShowControl()
        Dim txtParts() = {ctlIp.TxtIp1, ctlIp.TxtIp2, ctlIp.TxtIp3, ctlIp.TxtIp4}
        For i = 0 To 2
            TypeInto(txtParts(i), "19.")
            Assert.Equal("19", txtParts(i).Text)
            Assert.True(txtParts(i + 1).Focused, "part " & (i + 2) & " has focus")
        Next
        ' A dot typed into an empty part leaves it empty.
        ctlIp.TxtIp1.Text = ""
        TypeInto(ctlIp.TxtIp1, ".")
        Assert.Equal("", ctlIp.TxtIp1.Text)
        Assert.True(ctlIp.TxtIp2.Focused)
        ctlIp.ParentForm.Close()
    End Sub

    <Fact>
    Public Sub EnteringPartSelectsItsText()
        Dim ctlIp = ShowControl()
        Dim txtParts() = {ctlIp.TxtIp1, ctlIp.TxtIp2, ctlIp.TxtIp3, ctlIp.TxtIp4}
        For Each txtPart In txtParts
            txtPart.Text = "12"
        Next
        For i = 0 To 3
            ' Enter each part from another one, with the caret left at its start.
            txtParts((i + 1) Mod 4).Select()
            txtParts(i).Select(0, 0)
            TypeInto(txtParts(i), "7")
            Assert.Equal("7", txtParts(i).Text)
        Next
        ctlIp.ParentForm.Close()
    End Sub

    <Fact>
    Public Sub PartFourAssemblesAddressIntoLocip()
        Dim ctlIp = ShowControl()
        TypeInto(ctlIp.TxtIp1, "10.")
        TypeInto(ctlIp.TxtIp2, "0.")
        TypeInto(ctlIp.TxtIp3, "0.")
        TypeInto(ctlIp.TxtIp4, "5")
        Assert.Equal("10.0.0.5", ctlIp.LOCIP.Text)
        ' A dot typed at the end of part 4 is dropped from it and from the address.
        TypeInto(ctlIp.TxtIp4, ".")
        Assert.Equal("5", ctlIp.TxtIp4.Text)
        Assert.Equal("10.0.0.5", ctlIp.LOCIP.Text)
        ctlIp.ParentForm.Close()
    End Sub

End Class

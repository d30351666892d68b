Module Program

    Sub Main()
        Dim frmMain As New Form
        Dim ctlIp As New UserControl1
        frmMain.Controls.Add(ctlIp)
        ' The caption shows the address that the control assembles into LOCIP.
        AddHandler ctlIp.LOCIP.TextChanged, Sub() frmMain.Text = ctlIp.LOCIP.Text
        Application.Run(frmMain)
    End Sub

End Module

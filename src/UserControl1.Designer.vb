<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LOCIP = New System.Windows.Forms.TextBox
        Me.TxtIp1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtIp2 = New System.Windows.Forms.TextBox
        Me.TxtIp3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtIp4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LOCIP
        '
        Me.LOCIP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LOCIP.Location = New System.Drawing.Point(0, 0)
        Me.LOCIP.Name = "LOCIP"
        Me.LOCIP.Size = New System.Drawing.Size(164, 23)
        Me.LOCIP.TabIndex = 0
        '
        'TxtIp1
        '
        Me.TxtIp1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtIp1.Location = New System.Drawing.Point(4, 3)
        Me.TxtIp1.MaxLength = 3
        Me.TxtIp1.Name = "TxtIp1"
        Me.TxtIp1.Size = New System.Drawing.Size(36, 16)
        Me.TxtIp1.TabIndex = 0
        Me.TxtIp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(37, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtIp2
        '
        Me.TxtIp2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtIp2.Location = New System.Drawing.Point(45, 3)
        Me.TxtIp2.MaxLength = 3
        Me.TxtIp2.Name = "TxtIp2"
        Me.TxtIp2.Size = New System.Drawing.Size(36, 16)
        Me.TxtIp2.TabIndex = 2
        Me.TxtIp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIp3
        '
        Me.TxtIp3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtIp3.Location = New System.Drawing.Point(85, 3)
        Me.TxtIp3.MaxLength = 3
        Me.TxtIp3.Name = "TxtIp3"
        Me.TxtIp3.Size = New System.Drawing.Size(36, 16)
        Me.TxtIp3.TabIndex = 3
        Me.TxtIp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(78, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtIp4
        '
        Me.TxtIp4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIp4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtIp4.Location = New System.Drawing.Point(125, 3)
        Me.TxtIp4.MaxLength = 3
        Me.TxtIp4.Name = "TxtIp4"
        Me.TxtIp4.Size = New System.Drawing.Size(36, 16)
        Me.TxtIp4.TabIndex = 4
        Me.TxtIp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(118, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TxtIp4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtIp3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtIp2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtIp1)
        Me.Controls.Add(Me.LOCIP)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(164, 23)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LOCIP As TextBox
    Friend WithEvents TxtIp1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtIp2 As TextBox
    Friend WithEvents TxtIp3 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtIp4 As TextBox
    Friend WithEvents Label3 As Label
End Class

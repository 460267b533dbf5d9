''' <summary>
''' The start-up splash that frmMain_Load shows and tmrSplash_Tick closes; Help > About reuses it,
''' with btnOK shown, as the About box.
''' </summary>
Public Class splash
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()

        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button

        Me.lblTitle.Font = New System.Drawing.Font("Arial", 18, FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(12, 30)
        Me.lblTitle.Size = New System.Drawing.Size(356, 60)
        Me.lblTitle.Text = "Alpha Label"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        ' Hidden on the splash; the About box shows it, and it closes the form with OK.
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(152, 110)
        Me.btnOK.Text = "OK"
        Me.btnOK.Visible = False

        Me.AcceptButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(380, 150)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alpha Label"
    End Sub

End Class

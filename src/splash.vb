''' <summary>
''' The start-up splash that frmMain_Load shows and Timer1_Tick closes; Help > About reuses it,
''' with Button1 shown, as the About box.
''' </summary>
Public Class splash
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()

        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button

        Me.Label1.Font = New System.Drawing.Font("Arial", 18, FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Size = New System.Drawing.Size(356, 60)
        Me.Label1.Text = "Alpha Label"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        ' Hidden on the splash; the About box shows it, and it closes the form with OK.
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(152, 110)
        Me.Button1.Text = "OK"
        Me.Button1.Visible = False

        Me.AcceptButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(380, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alpha Label"
    End Sub

End Class

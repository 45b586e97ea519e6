Public Partial Class FormButtonTextAlignment
	
    Public Sub New()
        ' The InitializeComponent() call is required for Windows Forms designer support.
        Me.InitializeComponent()
    End Sub
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' Only MiddleLeft is ever set, so clicks after the first change nothing.
        button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class

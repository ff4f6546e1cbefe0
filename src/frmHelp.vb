' Help dialog that closes itself when OK is clicked; clicking the program label does nothing,
' because its handler is empty.
Option Strict Off
Option Explicit On

Friend Class frmHelp
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
	
    Private Sub lblProg_Click(sender As Object, e As EventArgs) Handles lblProg.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub
End Class

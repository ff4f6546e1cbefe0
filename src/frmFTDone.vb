' Reports whether a finished Fourier transform succeeded by reading the first number from
' i2t_for.err in the folder held in ifilepath, where zero means success. It also shows the path of
' the matching log file. The buttons then reopen I2Tparm for another run, return to frmInputFile,
' or close all three forms.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmFTDone
	Inherits System.Windows.Forms.Form
	
	Private Sub frmFTDone_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
Dim iFileName As String
Dim iFN As Short
Dim FTok As Short

        lblLogFile.Text = "Log file: " & ifilepath & "\i2t_for.log"

        iFileName = ifilepath & "\" & "i2t_for.err"
		System.Threading.Thread.Sleep(1000)

		If FileExists(iFileName) Then
			iFN = FreeFile
			FileOpen(iFN, iFileName, OpenMode.Input)
			
			Try
				' Input reads the first value as a number, so a file starting with 0 counts as
				' success.
				Input(iFN, FTok)
			Catch
				' A file that does not start with a number holds messages: an error.
				FTok = 1
			End Try
            FileClose(iFN)

            ' Any nonzero value, including the 1 set when reading fails, is reported as an error.
            If FTok = 0 Then
				lblIerr.Text = "Fourier transform completed successfully"
			Else
				lblIerr.Text = "An error occurred during the Fourier transform"
			End If
		Else
			lblIerr.Text = "Error file not found"
		End If
		
	End Sub
	
	Private Sub cmdFTagain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFTagain.Click
		
		I2Tparm.Show()
		' Only this form closes, so I2Tparm keeps its settings for the next run.
		Me.Close()
		
	End Sub
	
	Private Sub cmdNewIoq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNewIoq.Click
		
		frmInputFile.Show()
		I2Tparm.Close()
		Me.Close()
		
	End Sub
	
	Private Sub cmdQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuit.Click
		
		frmInputFile.Close()
		I2Tparm.Close()
		Me.Close()
		
	End Sub
End Class

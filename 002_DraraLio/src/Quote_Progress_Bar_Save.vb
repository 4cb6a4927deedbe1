Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Imports System.Windows.Forms

''' <summary>
''' Closes itself with OK once timer ticks fill the bar to 75.
''' </summary>
Public Class Quote_Progress_Bar_Save


    'used for cancel: When you are saving the re-rated data, you can select files to save.  We zeroed out the cancel button because, in this instance, cancel causes the app to crash.

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        SaveProgressBar.PerformStep()
        SaveProgressBar.Update()
        If SaveProgressBar.Position >= SaveProgressBar.Properties.Maximum Then
            ' Stop the timer first so no further tick steps a closing form.
            Timer1.Enabled = False
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class

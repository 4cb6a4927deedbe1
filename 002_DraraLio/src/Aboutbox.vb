''' <summary>
''' Runs an about dialog that puts the application's product version in its title, sets a fixed
''' height and alternates between two pictures. Load shows the second picture first, and each
''' Timer1.Elapsed event swaps which of the two is visible, so exactly one shows at any time. The
''' close button disables Timer1 before closing the form, which stops the swapping from continuing
''' once the dialog goes away.
''' </summary>
Public Class Aboutbox
    Inherits DevExpress.XtraEditors.XtraForm

    '-----------------------------------------------------------------------------------------
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Timer1.Enabled = False
        Me.Close()
    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub Aboutbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "United of Norvinia Assured Quote - Version " & System.Windows.Forms.Application.ProductVersion
        Me.Height = 527

        PictureEdit2.Visible = True
        PictureEdit1.Visible = False

    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        If (PictureEdit1.Visible) Then
            PictureEdit2.Visible = True
            PictureEdit1.Visible = False
        Else
            PictureEdit1.Visible = True
            PictureEdit2.Visible = False
        End If
    End Sub
    '-----------------------------------------------------------------------------------------
End Class

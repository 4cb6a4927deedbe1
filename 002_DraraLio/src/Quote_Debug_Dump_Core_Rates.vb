''' <summary>
''' When the form loads, a new DrariNoRateEngine fills a grid with a DataTable of core rates. The
''' button exports that grid to an .xls file in the temp folder, named with the application version,
''' and opens it through the shell. If the export or launch fails, a message box shows the error
''' text.
''' </summary>
Public Class Quote_Debug_Dump_Core_Rates

    Private Sub Quote_Debug_Dump_Core_Rates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cCoreRT As DrariNoRateEngine
        Dim DT As DataTable
        cCoreRT = New DrariNoRateEngine
        DT = cCoreRT.DumpCoreRates
        Me.DebugCoreRatesGrid.DataSource = DT
        cCoreRT = Nothing
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Modified 20130110 to reduce scope by calling export from GridControl
        Dim WorkingDirectory As String
        Dim Message As String

        Me.SimpleButton1.Cursor = Cursors.WaitCursor
        Me.DebugCoreRatesGrid.Cursor = Cursors.WaitCursor
        Me.SimpleButton1.Enabled = False

        ' Build path for Excel input file in the temp folder
        WorkingDirectory = System.IO.Path.GetTempPath()
        ' Add file name to to path with version number
        WorkingDirectory = System.IO.Path.Combine(WorkingDirectory, "DrariNo Core Rates - Version " & Application.ProductVersion & ".xls")

        Try
            DebugCoreRatesGrid.ExportToXls(WorkingDirectory)
            WorkingDirectory = """" & WorkingDirectory & """"
            ' Process.Start hands the quoted path to the shell, which opens it with whatever
            ' program is associated with .xls files.
            System.Diagnostics.Process.Start(WorkingDirectory)

        Catch ex As Exception
            Message = "There was a problem exporting.  " & _
                      "The following message may be helpful:  " & _
                      ex.Message
            MsgBox(Message, vbCritical, "Error Exporting")
        End Try

        ' These steps run after the Try block whether or not an error was caught, so the button is
        ' re-enabled and both cursors are reset in either case.
        Me.SimpleButton1.Enabled = True
        Me.SimpleButton1.Cursor = Cursors.Default
        Me.DebugCoreRatesGrid.Cursor = Cursors.Default

    End Sub
End Class

''' <summary>
''' The main window as the program's start creates it, with the quotes folder of the tests'
''' config (App.config beside this file), which each test empties first, and a first run's
''' settings (no DraraLio.xml).
''' </summary>
Public Class MainFormTests

    Friend Shared ReadOnly QuotesFolder As String = Configuration.ConfigurationManager.AppSettings("DefaultLocationForQuotes")

    ''' <summary>
    ''' Where the program keeps DraraLio.xml: the user's data folder, less its version folder.
    ''' </summary>
    Friend Shared Function SettingsFile() As String
        Dim folder = Application.UserAppDataPath
        If folder.EndsWith(IO.Path.DirectorySeparatorChar & Application.ProductVersion) Then folder = IO.Path.GetDirectoryName(folder)
        Return IO.Path.Combine(folder, "DraraLio.xml")
    End Function

    Friend Shared Function StartMainform() As Mainform
        If IO.Directory.Exists(QuotesFolder) Then IO.Directory.Delete(QuotesFolder, True)
        IO.Directory.CreateDirectory(QuotesFolder)
        If IO.File.Exists(SettingsFile()) Then IO.File.Delete(SettingsFile())
        Return StartAgain()
    End Function

    ''' <summary>
    ''' The next start, with the settings and quotes the last one left.
    ''' </summary>
    Friend Shared Function StartAgain() As Mainform
        Dim f As New Mainform()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub StartShowsTheDefaultQuoteWithItsPremium()
        Using f = StartMainform()
            Dim qiu = f.Quote_Inputs_Universal1
            Assert.Equal("California", qiu.State.Text)
            Assert.Contains("297.12", qiu.cPremium.Text)
            Assert.Contains("594.24", qiu.tPremium.Text)
            Assert.Equal(1, f.tlQuotes.Nodes.Count)
            Assert.Equal("Quote 001", f.tlQuotes.Nodes(0)(1))
            f.Close()
        End Using
    End Sub

End Class

''' <summary>
''' The quote editing jobs of the main window (issue 4), each from the program's start as a user
''' works it: the quote panel, the quote list, the names, the agent, the state map, the product
''' switches, the rates and policy-maximum tabs and the window layout.
''' </summary>
Public Class QuoteEditingTests

    ''' <summary>
    ''' Starts the main window as the program's start does, after a first run's settings (no
    ''' DraraLio.xml): each test starts from the same settings and leaves none behind.
    ''' </summary>
    Private Shared Function Start() As Mainform
        ForgetSettings()
        Return MainFormTests.StartMainform()
    End Function

    ''' <summary>
    ''' Closes the window as the user does, answering "No" to the question to save the changes.
    ''' </summary>
    Private Shared Sub Finish(ByVal f As Mainform)
        Answer("Save Current Changes?", Sub(d) Click(d, "No"))
        f.Close()
        f.Dispose()
        ForgetSettings()
    End Sub

    Private Shared Sub ForgetSettings()
        Dim settings As String = IO.Path.Combine(Application.UserAppDataPath, "DraraLio.xml")
        If IO.File.Exists(settings) Then IO.File.Delete(settings)
    End Sub

    ''' <summary>
    ''' Answers the next dialog with the given title once it shows (a modal dialog runs its own
    ''' loop, so a timer does it). A dialog still open after ten seconds is closed, so no test hangs.
    ''' </summary>
    Private Shared Sub Answer(ByVal title As String, ByVal reply As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        Dim ticks As Integer = 0
        AddHandler t.Tick, Sub()
                               ticks += 1
                               For Each d As Form In Application.OpenForms
                                   If d.Modal AndAlso d.Text = title Then
                                       t.Stop()
                                       reply(d)
                                       Return
                                   End If
                               Next
                               If ticks > 100 Then
                                   t.Stop()
                                   For Each d As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                       If d.Modal Then d.Close()
                                   Next
                               End If
                           End Sub
        t.Start()
    End Sub

    Private Shared Sub Click(ByVal d As Control, ByVal caption As String)
        For Each c As Control In d.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then
                CType(c, Button).PerformClick()
                Return
            End If
            Click(c, caption)
        Next
    End Sub

    <Fact>
    Public Sub PricingAQuoteShowsThePremiumsAndMarksARefusedCombination()
        Dim f = Start()
        Try
            Dim qiu = f.Quote_Inputs_Universal1
            qiu.State.Text = "Florida"
            qiu.Product.Text = "Assured Solutions Plus"
            qiu.cAge.Text = "65"
            qiu.sAge.Text = "40"
            qiu.cNhf.Text = "$150"
            qiu.cBenefitYears5.Checked = True
            qiu.cModeMonthly.Checked = True
            ' The option boxes are radio groups; the client's choice is the spouse's too.
            Assert.False(qiu.cModeAnnual.Checked)
            Assert.False(qiu.cBenefitYears2.Checked)
            Assert.True(qiu.sModeMonthly.Checked)
            Assert.Contains("137.58", qiu.cPremium.Text)
            Assert.Contains("53.40", qiu.sPremium.Text)
            Assert.Contains("190.98", qiu.tPremium.Text)
            Assert.Contains("137.58", qiu.cPremiumOld.Text)
            Assert.Contains("190.98", qiu.tPremiumOld.Text)
            Assert.Equal("$273,750", qiu.cPolicyMaxLabel.Text)
            Assert.Equal("$547,500", qiu.tPolicyMaxLabel.Text)
            Assert.Equal("", qiu.ErrorLabel.Text)

            ' Class I takes no elimination period under 90 days: refused and marked.
            qiu.cRateclassClassI.Checked = True
            Assert.Equal("Elimination periods shorter than 90 days are not available with the Class I rate class.", qiu.ErrorLabel.Text)
            Assert.Equal(Drawing.Color.Yellow, qiu.cRateclassClassI.BackColor)
            Assert.Equal(Drawing.Color.Yellow, qiu.cElimDays30.BackColor)
            Assert.Contains("0.00", qiu.cPremium.Text)
            Assert.Equal(Drawing.Color.Yellow, qiu.cPremium.BackColor)

            qiu.cRateclassClassPreferred.Checked = True
            Assert.Equal("", qiu.ErrorLabel.Text)
            Assert.NotEqual(Drawing.Color.Yellow, qiu.cElimDays30.BackColor)
            Assert.Contains("137.58", qiu.cPremium.Text)
        Finally
            Finish(f)
        End Try
    End Sub

End Class

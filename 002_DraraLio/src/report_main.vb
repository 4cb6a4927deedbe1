#Region " Imports "

Imports DevExpress.XtraReports.UI
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils

#End Region ' Imports

Public Class report_main

#Region " Class-Scope Working Variables "

    ''' <summary>
    ''' Kept between PrintOnPage calls so consecutive pages of the same quote can be numbered in
    ''' sequence.
    ''' </summary>
    Dim lastid As String = ""
    Dim pageNumber As Integer = 0 ' page numbering


    Private Sub lbGroupPageNumber_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles lbGroupPageNumber.PrintOnPage
        ' Remember the current group value in the "Tag".
        CType(sender, XRLabel).Tag = GetCurrentColumnValue("quote_id")

        ' Convert the "Tag" to a string descriptor.
        Dim QuoteID As String = CType(sender, XRLabel).Tag.ToString()

        Dim count As Integer = 0

        ' Enumerate through pages and bricks to count the labels that carry the current group value.

        Dim bEnum As DevExpress.XtraPrinting.BrickEnumerator
        Dim aPage As DevExpress.XtraPrinting.Page
        Dim b As DevExpress.XtraPrinting.Brick

        ' Every page built so far is scanned on each call, so the work grows with the square of
        ' the page count.
        For Each aPage In PrintingSystem.Document.Pages
            bEnum = aPage.GetEnumerator()
            Do While bEnum.MoveNext()
                b = CType(bEnum.Current(), DevExpress.XtraPrinting.Brick)
                If b IsNot Nothing And b.BrickType = "Label" AndAlso b.Value = QuoteID Then
                    count += 1
                End If
            Loop
        Next aPage

        ' We have counted the labels of the current group. Now assign the output text according to requirements.
        ' Eg "Page 5 of 20" or something to that effect.
        ' HOWEVER, remember that you need to offset by value of count.
        If QuoteID = lastid Then
            ' A new quote_id restarts the numbering at 1.
            pageNumber += 1
        Else
            pageNumber = 1
        End If

        lastid = QuoteID
        CType(sender, XRLabel).Text = "Page " & (pageNumber - count).ToString() & " of " & count.ToString()
    End Sub

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Builds the components first, then registers this report with the container.
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region


End Class

' Runs the main form's commands for a client document that holds a list of quotes: themes, debug
' and rate-table dialogs, printing, previewing, saving and emailing reports of the selected
' quotes, XML save and open, and the quote tree list. Three pieces of state are shared throughout:
' the document cd, the tree tlQuotes, and the editor control Quote_Inputs_Universal1, which holds
' the active quote. Each tree node carries a quote's Guid string in column 0, and that string is
' matched against cd.Quotes to find the quote. Before the editor is loaded with another quote,
' getActiveQuote must copy the editor's values back into cd. The initializingTreelist counter
' makes the focus-change handler do nothing while the tree is being rebuilt or nodes are being
' deleted.
#Region "Option Strict, Imports, Base Namespace"

Imports System.Drawing.Printing
Imports System.Environment
Imports System.Xml.Serialization
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Drawing.Imaging

#End Region

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

	'	***************************************************************************
	'	Set the theme for the application
	'	***************************************************************************
	Private Sub BarListItem1_ListItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ListItemClickEventArgs) Handles BarListItem1.ListItemClick
		' ItemIndex is -1 when no list entry is chosen. Any other index is cast straight to the
		' Themes enum, so the list order must follow the enum's values.
		If BarListItem1.ItemIndex > -1 Then
			SetTheme(CType(BarListItem1.ItemIndex, Mainform.Themes))
		End If
	End Sub

	'	*******************************************************************
	'	*******************************************************************
	Private Sub DumpCoreRatesButton_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DumpCoreRatesButton.ItemClick
		' The dialog is created when needed, then disposed and cleared after each modal showing,
		' so every click gets a fresh instance.
		If DumpCoreRates Is Nothing Then
			DumpCoreRates = New Quote_Debug_Dump_Core_Rates()
		End If
		DumpCoreRates.ShowDialog()
		DumpCoreRates.Dispose()
		DumpCoreRates = Nothing
	End Sub

	'	*******************************************************************
	'	*******************************************************************
	Private Sub DebugInputOutputButton_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DebugInputOutputButton.ItemClick
		Quote_Inputs_Universal1.DisplayDebugInputOutput()
	End Sub

	'	*******************************************************************
	'	*******************************************************************
	Private Sub GenerateRateTableButton_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles GenerateRateTableButton.ItemClick
		' The current cursor is saved and the wait cursor shown; DoEvents lets the cursor repaint
		' before the rate table is built.
		Dim o As Cursor = Cursor.Current
		Cursor = Cursors.WaitCursor
		Application.DoEvents()

		Dim f As New Quote_Rate_Table
		' The grid gets a separate Inputs object, filled by Copy from the editor's client inputs,
		' rather than the quote's own inputs object.
		Dim i As New DrariNoRateEngine.Inputs
		Dim q As Quote = Quote_Inputs_Universal1.GetQuote
		i.Copy(q.ClientInputs)
		f.Quote_Super_Grid1.setQuote(i)

		' The cursor is restored before ShowDialog so the modal rate table does not open under the
		' wait cursor.
		Cursor = o
		f.ShowDialog()
		f.Dispose()
		f = Nothing
		i = Nothing
		q = Nothing
	End Sub

#Region "Document Operations"

	'	***************************************************************************
	Private Function buildReport(ByRef pm As Quote_Print_Dialog.PrintModeEnum) As report_all_quotes
		'	***************************************************************************

		Dim qp As New Collection
		' buildReport saves the editor into cd, makes sure at least one quote is selected, and
		' shows the print dialog. On OK it turns each printable selected quote into a quoteToPrint
		' with the page flags the user chose, then assembles them into one report. It returns
		' Nothing on cancel or when no quote can be printed.
		Dim x As Integer
		Dim y As Integer
		Dim q As quoteToPrint
		Dim z As report_all_quotes = Nothing

		' Writes the focused quote's unsaved editor values into cd first, so the report matches
		' what the user sees.
		getActiveQuote(CStr(tlQuotes.FocusedNode(0)))

		' With nothing selected, the focused node becomes the selection, so there is always
		' something to print.
		If tlQuotes.Selection.Count = 0 Then
			tlQuotes.Selection.Add(tlQuotes.FocusedNode)
		End If

		' qpd is created once and reused, so its checkbox choices carry over from one print to the
		' next.
		If qpd Is Nothing Then qpd = New Quote_Print_Dialog
		qpd.PrintMode = pm
		qpd.ApplicationDefaultSettings = ApplicationDefaultSettings

		' qpb must already exist, and PrintAction creates it before calling here. Resetting
		' DialogResult to None clears a Cancel left from the last run, which would otherwise end
		' the loop before it starts.
		qpb.DialogResult = DialogResult.None

		qpb.ReportProgressBar.Position = 0
		qpb.ReportProgressBar.Properties.Minimum = 0
		qpb.ReportProgressBar.Properties.Step = 1

		' The dialog works on a copy of the current settings, and only on OK do its settings
		' replace the application's.
		If qpd.ShowDialog = Windows.Forms.DialogResult.OK Then
			ApplicationDefaultSettings = qpd.ApplicationDefaultSettings

			' Three progress steps per selected quote, matching assembleALLReports; for example, 4
			' selected quotes gives a Maximum of 12.
			qpb.ReportProgressBar.Properties.Maximum = numberOfReportsSelected()

			qpb.Show()
			Application.DoEvents()
			' pm is ByRef, so this passes the mode picked in the dialog back to PrintAction, which
			' then acts on it rather than on the menu's mode.
			pm = qpd.PrintMode

			y = 0
			' The loop stops after the last selected node, or once the progress form's
			' DialogResult has become Cancel.
			Do While y <= tlQuotes.Selection.Count - 1 And qpb.DialogResult <> Windows.Forms.DialogResult.Cancel
				' The selected node's column 0 holds the quote's Guid string, and that string is
				' mapped to an index into cd.Quotes.
				x = getIndexOfQuote(CStr(tlQuotes.Selection(y)(0)))
				' createASampleQuote returns Nothing when either premium carries an error, and
				' such quotes are left out of the report without any message.
				q = createASampleQuote(cd.Quotes(x))
				If Not (q Is Nothing) Then
					q.showWatermark = Quote_Inputs_Universal1.isDisabledState(cd.Quotes(x).ClientInputs.State)
					' Only the first quote in the selection can get a cover page, so a combined
					' report has at most one cover.
					If y = 0 Then
						q.show_cover_page = qpd.showCoverPage.Checked
					Else
						q.show_cover_page = False
					End If
					q.showBlackBands = Not ApplicationDefaultSettings.RemoveDarkReportBanners
					q.show_quote_page = qpd.showQuotePage.Checked
					q.show_alternate_1 = qpd.showAlternateInflationPage.Checked
					q.show_alternate_2 = qpd.showAlternateHHCALFPage.Checked
					q.show_inflation_projection = qpd.showInflationComparisonPage.Checked
					q.show_cost_of_waiting = qpd.showCostOfWaitingPage.Checked
					q.show_break_even = qpd.showBreakEvenAnalysisPage.Checked
					qp.Add(q)
				End If
				y += 1
			Loop

			' When no quote was printable, z stays Nothing and PrintAction does nothing further.
			If qp.Count > 0 Then
				z = generateIllustrations.assembleALLReports(qp, qpb)
				' PrintAction uses this name as the PDF file name and as the email subject.
				z.Name = "DraraLio"
			End If
		End If

		q = Nothing
		qp = Nothing

		Return z
	End Function

	''' <summary>
	''' assembleALLReports steps the progress bar three times for each quote.
	''' </summary>
	Private Function numberOfReportsSelected() As Integer
		Return 3 * tlQuotes.Selection.Count
	End Function

	Private Sub PrintAction(ByVal pm As Quote_Print_Dialog.PrintModeEnum)
		' The progress form is created on first use and only ever hidden afterwards, so
		' buildReport can reuse it each time.
		If qpb Is Nothing Then qpb = New Quote_Progress_Bar
		Dim z As report_all_quotes = buildReport(pm)
		' The progress form is hidden whether or not a report was built.
		qpb.Hide()
		If z Is Nothing Then Exit Sub

		Select Case pm
			Case Quote_Print_Dialog.PrintModeEnum.PrintQuote
				z.Print()
			Case Quote_Print_Dialog.PrintModeEnum.PrintPreview
				z.ShowPreviewDialog()
			Case Quote_Print_Dialog.PrintModeEnum.SaveAPdfFile
				' The save dialog opens in the last PDF folder, and that folder is updated only
				' after a file is saved with OK.
				SavePdfDialog.InitialDirectory = SavePDFInitialDirectory
				SavePdfDialog.FileName = z.Name & ".pdf"
				If SavePdfDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
					z.ExportToPdf(SavePdfDialog.FileName)
					SavePDFInitialDirectory = Path.GetDirectoryName(SavePdfDialog.FileName)
				End If
			Case Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile
				' For email, the PDF is written to the temp folder under the report name, giving
				' "DraraLio.pdf", and that path becomes the attachment. The file is not deleted
				' here.
				Dim pdf As String = Path.Combine(Path.GetTempPath(), z.Name & ".pdf")
				z.ExportToPdf(pdf)
				StartDefaultMail(Subject:=z.Name, Attachment:=pdf)
		End Select
	End Sub

#End Region

#Region "Mail"

    ''' <summary>
    ''' Builds a MAPI message from the optional fields and sends it through the form's handle. Blank
    ''' or whitespace To and Cc values are skipped. Any exception is shown in a message box and not
    ''' rethrown, so callers never see a failure.
    ''' </summary>
    Public Sub StartDefaultMail(Optional ByVal [To] As String = "", Optional ByVal Cc As String = "", Optional ByVal Subject As String = "", Optional ByVal Body As String = "", Optional ByVal Attachment As String = "")
        Try

            Dim objMAPI As myMapiClassLibrary.myMapiClassLibrary
            objMAPI = New myMapiClassLibrary.myMapiClassLibrary
            objMAPI.Reset()

            'to and cc
            If Trim([To]) <> "" Then Call objMAPI.AddRecip([To], "", False)
            ' The last argument of AddRecip is False for the To recipient and True for the Cc
            ' recipient.
            If Trim(Cc) <> "" Then Call objMAPI.AddRecip(Cc, "", True)

            'attachment
            If Trim(Attachment) <> "" Then
                ' If the attachment path does not exist, the attachment is dropped silently and
                ' the mail is still sent.
                If File.Exists(Attachment) Then Call objMAPI.Attach(Attachment)
            End If

            ' Send runs only after a successful Logon. The inner Finally resets and logs off even
            ' when Send throws, and the outer Catch then reports the error.
            Try
                If objMAPI.Logon(Me.Handle) Then
                    objMAPI.Send(Subject, Body)
                End If
            Finally
                objMAPI.Reset()
                objMAPI.Logoff()
            End Try
            objMAPI = Nothing

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ObdaLor")
        End Try

    End Sub

	Private Sub LaunchEmailToSupport()
		Try
            ' Opens a message to the support mailbox; the subject carries the running product
            ' version, and there is no body or attachment.
            StartDefaultMail("SoftwareDevelopers@quote-support.example", , "DraraLio - Experience and Suggestions v." & Application.ProductVersion)
        Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
#End Region
	
#Region "Attempts to Make ClientDocument Work"

    '	***************************************************************************
    Private Sub biMailRecipient_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biMailRecipient.ItemClick
        '	***************************************************************************

        PrintAction(Quote_Print_Dialog.PrintModeEnum.EmailAPdfFile)
    End Sub

	Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
		LaunchEmailToSupport()
	End Sub

	''' <summary>
	''' Serializes the whole of cd as XML to filename, overwriting any existing file. cd is written
	''' as it stands, so values that exist only in the editor control are included only if
	''' getActiveQuote copied them in first. The Dirty flag is not changed here.
	''' </summary>
	Public Sub SaveDocument(ByVal filename As String)
		Dim r As Cursor = Cursor.Current
		Cursor = Cursors.WaitCursor
		Application.DoEvents()

		Try
			Dim p As XmlSerializer = New XmlSerializer(GetType(ClientDocument))
			' Closing the writer in Finally releases the file even when Serialize throws.
			Dim w As TextWriter = New StreamWriter(filename)

			Try
				p.Serialize(w, cd)
			Finally
				w.Close()
			End Try
			w = Nothing
			p = Nothing
		Catch ex As Exception
			' Save failures are reported to the user but not rethrown, so callers cannot tell that
			' the save failed.
			MsgBox("An error occurred while saving.  Please make sure you have permission to save to the folder/file """ & filename & """." & vbCrLf & vbCrLf & "The following message may be helpful:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "DraraLio")
		End Try

		' The cursor is restored after both a successful save and a reported failure.
		Cursor = r
	End Sub

    ''' <summary>
    ''' Reads the whole document only to return the agent's full name. Any failure, such as a
    ''' missing file, bad XML or a missing AgentInfo, is swallowed and returns the empty string.
    ''' </summary>
    Public Function ReadAgentFullNameFromDocument(ByVal filename As String) As String
        Dim c As ClientDocument
        Dim s As String = ""

        Try
            Dim p As XmlSerializer = New XmlSerializer(GetType(ClientDocument))
            Dim w As TextReader = New StreamReader(filename)

            c = Nothing
            Try
                ' Deserialize returns Object, and assigning it to a ClientDocument compiles only
                ' because Option Strict is off.
                c = p.Deserialize(w)
            Finally
                w.Close()
            End Try
            w = Nothing
            p = Nothing
            s = c.AgentInfo.FullName
            c = Nothing
        Catch ex As Exception
        End Try

        Return s
    End Function

    ''' <summary>
    ''' Replaces cd with the document read from filename, or with a blank document if reading fails.
    ''' Either way, the editor is then loaded with the first quote, the tree is rebuilt and the
    ''' display names are refreshed.
    ''' </summary>
    Public Sub OpenDocument(ByVal filename As String)
        Try
            Dim p As XmlSerializer = New XmlSerializer(GetType(ClientDocument))
            Dim w As TextReader = New StreamReader(filename)

            cd = Nothing

            Try
                cd = p.Deserialize(w)
            Finally
                w.Close()
            End Try
            w = Nothing
            p = Nothing
        Catch ex As Exception
            MsgBox("An error occurred while opening.  Please make sure you have permission to read from the folder/file """ & filename & """." & vbCrLf & vbCrLf & "The following message may be helpful:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "DraraLio")
            CreateBlankClientDocument()
        End Try

        ' Requires cd.Quotes to hold at least one quote, both after a successful load and after
        ' CreateBlankClientDocument.
        Quote_Inputs_Universal1.setQuote(cd.Quotes(0))
        fillTreelist()
        setDisplayNames()
    End Sub

    '	***************************************************************************
    Private Sub getActiveQuote(ByVal g As String)
        '	***************************************************************************

        Dim i As Integer
        Dim x As Integer = 0

        ' Dirty can only go from False to True here; once set, it stays set.
        If cd.Dirty = False Then cd.Dirty = Quote_Inputs_Universal1.ChangedSinceLoaded

        ' Finds the cd entry whose Guid string is g and copies the editor's six input, option and
        ' premium groups into it with Copy. The existing cd entry is kept, not replaced.
        i = getIndexOfQuote(g)
        Dim q As Quote = Quote_Inputs_Universal1.GetQuote()
        cd.Quotes(i).ClientInputs.Copy(q.ClientInputs)
        cd.Quotes(i).ClientOptions.Copy(q.ClientOptions)
        cd.Quotes(i).ClientPremium.Copy(q.ClientPremium)

        cd.Quotes(i).SpouseInputs.Copy(q.SpouseInputs)
        cd.Quotes(i).SpouseOptions.Copy(q.SpouseOptions)
        cd.Quotes(i).SpousePremium.Copy(q.SpousePremium)

        ' Every copy-back stamps the current time and product version, even when nothing was
        ' edited.
        cd.Quotes(i).ModifyDate = Now
        cd.Quotes(i).ProductVersion = Application.ProductVersion
        cd.Quotes(i).PrintOldRates = q.PrintOldRates

        q = Nothing
    End Sub

    Private Function getNextQuoteDescription() As String
        ' The counter lives in cd, so numbering carries on across save and open, and every call
        ' uses up a number. For example, a counter of 6 becomes 7 and returns "Quote 007"; the
        ' "000" format pads to three digits, and 1234 stays "1234".
        cd.NextQuoteId = cd.NextQuoteId + 1

        Return "Quote " & Format(cd.NextQuoteId, "000")
    End Function

#End Region


#Region "Treelist"

	'	***************************************************************************
	Private Function createASampleQuote(ByVal q As Quote) As quoteToPrint
		'	***************************************************************************

		Dim p As quoteToPrint = Nothing
		' A quote is printable only when both the client and spouse premiums report Error_None;
		' otherwise p stays Nothing.
		If q.ClientPremium.ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None And q.SpousePremium.ErrorMessage.Code = DrariNoRateEngine.ErrorCodeEnum.Error_None Then
			p = New quoteToPrint(q.ClientOptions, q.SpouseOptions, "", "", "", "Client 1", "", "Client 2", "")
			p.quoteName = q.Description
			' The prefix marks which rate set is printed; for example, "Quote 002" with
			' PrintOldRates set becomes "OLD-RATES-Quote 002".
			If q.PrintOldRates Then p.quoteName = "OLD-RATES-" & p.quoteName Else p.quoteName = "NEW-RATES-" & p.quoteName

			' Agent and client details come from document-level info, so every quote in one
			' document prints the same agent and client names.
			p.agent_name = cd.AgentInfo.FullName
			p.agent_phone = cd.AgentInfo.PhoneNumber

			p.client_1_first_name = cd.ClientInfo.FirstName
			p.client_1_last_name = cd.ClientInfo.LastName

			p.client_2_first_name = cd.SpouseInfo.FirstName
			p.client_2_last_name = cd.SpouseInfo.LastName
		End If

		q = Nothing

		Return p
	End Function

#End Region

#Region "GUI"

    '	***************************************************************************
    Private Sub biNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biNew.ItemClick
        '	***************************************************************************

        CreateBlankClientDocument()
    End Sub

    '	***************************************************************************
    Private Sub biOpen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biOpen.ItemClick
        '	***************************************************************************

        OpenDocumentDialog()
    End Sub

    '	***************************************************************************
    Private Sub biSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biSave.ItemClick
        '	***************************************************************************

        SaveClientDialog()
    End Sub

    '	***************************************************************************
    Private Sub miNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miNew.ItemClick
        '	***************************************************************************

        CreateBlankClientDocument()
    End Sub

    '	***************************************************************************
    Private Sub miOpen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miOpen.ItemClick
        '	***************************************************************************

        OpenDocumentDialog()
    End Sub

    '	***************************************************************************
    Private Sub miSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miSave.ItemClick
        '	***************************************************************************

        SaveClientDialog()
    End Sub

    '	***************************************************************************
    Private Sub miPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miPrint.ItemClick, biPrint.ItemClick
        '	***************************************************************************

        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintQuote)
    End Sub

    '	***************************************************************************
    Private Sub miPrintPreview_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miPrintPreview.ItemClick, biPrintPreview.ItemClick
        '	***************************************************************************

        PrintAction(Quote_Print_Dialog.PrintModeEnum.PrintPreview)
    End Sub

    '	***************************************************************************
    Private Sub SelectAllTreeList()
        '	***************************************************************************

        tlQuotes.Selection.Clear()
        ' The selection is cleared and then every top-level node is added.
        tlQuotes.Selection.Add(tlQuotes.Nodes)
    End Sub

    '	***************************************************************************
    Private Sub UnselectAllTreeList()
        '	***************************************************************************

        tlQuotes.Selection.Clear()
        ' Leaves only the focused node selected.
        tlQuotes.Selection.Add(tlQuotes.FocusedNode)
    End Sub

    '	***************************************************************************
    Private Sub sbQuoteAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbQuoteAdd.Click
        '	***************************************************************************

        TabControl.SelectedTabPage = TabPageQuote
        ' tlAdd makes a new quote from the editor's current values and focuses it.
        tlAdd()
		tlQuotes.Refresh()
	End Sub

	Private Function confirmDelete() As Boolean
		Dim q As String = "Are you sure you want to delete the "

		' With nothing selected, it returns False without asking; otherwise the wording is
		' singular for one quote and gives the count for more.
		Select Case tlQuotes.Selection.Count
			Case 0
				Return False
			Case 1
				q += "selected quote?"
			Case Else
				q += tlQuotes.Selection.Count.ToString & " selected quotes?"
		End Select

		' Only OK confirms; Cancel or closing the box returns False.
		If MsgBox(q, CType(MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, MsgBoxStyle), "Are you sure?") <> MsgBoxResult.Ok Then
			Return False
		End If

		Return True
	End Function

	'	***************************************************************************
	Private Sub sbQuoteDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbQuoteDelete.Click
		'	***************************************************************************

		If tlQuotes.Nodes.Count < 2 Then
			' With fewer than two quotes in the tree, the button beeps and does nothing, so it
			' never removes the last quote.
			Beep()
			Exit Sub
		End If

		TabControl.SelectedTabPage = TabPageQuote

		If confirmDelete() = False Then Exit Sub

		deleteSelected()
	End Sub

	''' <summary>
	''' For each selected node, the first cd.Quotes entry whose Guid string matches column 0 is
	''' removed; nodes with no match are ignored. This must run before deleteSelectedFromTreeList,
	''' because it reads the selection that the tree deletion removes.
	''' </summary>
	Private Sub deleteSelectedFromDocument()
		'   Begin removing selected from cd.Quotes

		Dim h As Integer = -1
		Dim j As System.Int32
		Dim Items As Int32
		Dim a As String
		Dim n As DevExpress.XtraTreeList.Nodes.TreeListNode

		For Items = 0 To tlQuotes.Selection.Count - 1
			n = tlQuotes.Selection.Item(Items)
			a = CStr(n(0))
			h = -1
			For j = 0 To cd.Quotes.Count - 1 And h = -1
				If cd.Quotes.Item(j).Id.ToString = a Then
					h = j
				End If
			Next

			If h <> -1 Then
				cd.Quotes.RemoveAt(h)
			End If
		Next

	End Sub

	Private Sub deleteSelectedFromTreeList()

		Dim LocalEnumerator As System.Collections.IDictionaryEnumerator

		Dim h As System.Collections.Hashtable
		h = New System.Collections.Hashtable
		' The selected nodes are copied into a Hashtable keyed by node first. Deletion then walks
		' that separate collection instead of the live selection, which shrinks as nodes are
		' removed, and any repeated node appears only once.
		Dim TreeListNodeCollection As System.Collections.IEnumerator = tlQuotes.Selection.GetEnumerator
		TreeListNodeCollection.Reset()

		Do While TreeListNodeCollection.MoveNext
			h.Item(CType(TreeListNodeCollection.Current, DevExpress.XtraTreeList.Nodes.TreeListNode)) = CType(TreeListNodeCollection.Current, DevExpress.XtraTreeList.Nodes.TreeListNode)
		Loop

		LocalEnumerator = h.GetEnumerator
		LocalEnumerator.Reset()

		Do While LocalEnumerator.MoveNext
			tlQuotes.DeleteNode(CType(LocalEnumerator.Value, DevExpress.XtraTreeList.Nodes.TreeListNode))
			' Ends any pending edit after each node is removed.
			tlQuotes.EndCurrentEdit()
		Loop

		LocalEnumerator = Nothing
		h = Nothing
		TreeListNodeCollection = Nothing

	End Sub

	''' <summary>
	''' Removes the selected quotes from cd and from the tree, adds a fresh quote if none are left,
	''' and reloads the editor with the node that ends up focused.
	''' </summary>
	Private Sub deleteSelected()

		Dim s As String
		Dim i As Integer
		Dim o As System.Windows.Forms.Cursor = Me.Cursor
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

		' Raising the counter makes tlQuotes_FocusedNodeChanged return early while focus moves
		' during deletion, so getActiveQuote is not run for quotes already taken out of cd.
		initializingTreelist += 1

		deleteSelectedFromDocument()
		deleteSelectedFromTreeList()

		' Adds a fresh quote only when both the tree and cd are empty afterwards.
		AddQuoteIfEmpty()

		s = CStr(tlQuotes.FocusedNode(0))
		i = getIndexOfQuote(s)
		Quote_Inputs_Universal1.setQuote(cd.Quotes(i))

		' Focus is cleared and then set back to the same Guid while the counter still blocks the
		' handler, so the editor just loaded is not overwritten.
		tlQuotes.Selection.Clear()
		tlQuotes.FocusedNode = Nothing

		tlSelect(s)

		initializingTreelist -= 1

		tlQuotes.Refresh()
		Me.Cursor = o
		o = Nothing

		cd.Dirty = True
	End Sub

    ''' <summary>
    ''' When a cell is edited, the new value becomes the Description of the quote at the index given
    ''' by the node's Id. This matches only while node Ids follow the order of cd.Quotes. Any cell
    ''' change marks the document dirty.
    ''' </summary>
    Public Sub UpdateDescription(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles tlQuotes.CellValueChanged
        cd.Dirty = True
        cd.Quotes(e.Node.Id).Description = e.Value.ToString
    End Sub

    '	***************************************************************************
    Private Sub tlQuotes_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles tlQuotes.FocusedNodeChanged
        '	***************************************************************************

        Dim i As Integer

        ' While the counter is above zero, focus changes come from code rebuilding or deleting
        ' nodes and are ignored.
        If initializingTreelist > 0 Then Exit Sub

        TabControl.SelectedTabPage = TabPageQuote
		' The outgoing quote is saved into cd before the incoming one is loaded; the other order
		' would overwrite the editor and lose the unsaved edits. Rows whose column 0 is DBNull
		' have no Guid and are skipped.
		If IsNothing(e.OldNode) = False AndAlso IsDBNull(e.OldNode(0)) = False Then
			getActiveQuote(CStr(e.OldNode(0)))
		End If

		If IsNothing(e.Node) = False AndAlso IsDBNull(e.Node(0)) = False Then
			i = getIndexOfQuote(CStr(e.Node(0)))
			' If the Guid is not found in cd, the editor keeps its current quote.
			If i <> -1 Then
				Quote_Inputs_Universal1.setQuote(cd.Quotes(i))
			End If
		End If

		tlQuotes.Refresh()
	End Sub

	''' <summary>
	''' Rebuilds the tree from cd.Quotes by clearing the nodes and the bound table, then adding one
	''' row per quote with its Guid, Description and modify date. The counter blocks focus handling
	''' while this happens.
	''' </summary>
	Private Sub fillTreelist()
		initializingTreelist += 1

		tlQuotes.Nodes.Clear()
		tlDataset.Tables(0).Rows.Clear()
		Dim r As DataRow
		Dim Q As Quote
		For Each Q In cd.Quotes
			' Quotes with an empty Description get the next numbered one, and this changes cd
			' itself, not only the display.
			If Q.Description = "" Then Q.Description = getNextQuoteDescription()
			r = tlDataset.Tables(0).NewRow
			r("Guid") = Q.Id.ToString
			r("Description") = Q.Description
			r("Modified") = Q.ModifyDate
			tlDataset.Tables(0).Rows.Add(r)
		Next

		Dim T As DevExpress.XtraTreeList.Nodes.TreeListNode
		' MoveFirst focuses the first node, and UnselectAllTreeList then narrows the selection to
		' it.
		T = tlQuotes.MoveFirst
		UnselectAllTreeList()

		tlQuotes.Refresh()
		Q = Nothing
		T = Nothing
		r = Nothing

		initializingTreelist -= 1
	End Sub

	'	***************************************************************************
	Private Function getIndexOfQuote(ByVal g As String) As Integer
		'	***************************************************************************

		Dim i As Integer

		' A linear search comparing Guid strings; it returns -1 when no quote matches.
		For i = 0 To cd.Quotes.Count - 1
			If g = cd.Quotes(i).Id.ToString Then Return i
		Next

		Return -1
	End Function

	'	***************************************************************************
	Private Function tlAdd() As String
		'	***************************************************************************

		Dim g As Guid = Guid.NewGuid
		Dim i As Integer
		Dim a As System.Data.DataRow
		' The editor's current quote serves as the template. It gets a new Guid, matching create
		' and modify dates, and the running product version, and is then added to cd.
		Dim q As Quote = Quote_Inputs_Universal1.GetQuote

		q.Id = g
		q.CreateDate = Now
		q.ModifyDate = q.CreateDate
		q.ProductVersion = Application.ProductVersion

		cd.Quotes.Add(q)
		' The Description is set after Add and uses up the next counter value; for example, a
		' counter of 2 gives "Quote 003".
		q.Description = getNextQuoteDescription()

		i = getIndexOfQuote(q.Id.ToString)

		a = tlDataset.Tables(0).NewRow
		a("Guid") = cd.Quotes(i).Id.ToString
		a("Description") = q.Description
		a("Modified") = q.ModifyDate
		tlDataset.Tables(0).Rows.Add(a)

		a = Nothing
		q = Nothing

		' Focusing the new node raises FocusedNodeChanged, which, outside bulk updates, first
		' writes the editor back into the previously focused quote.
		tlSelect(g.ToString)

		cd.Dirty = True

		Return g.ToString
	End Function

	Private Sub tlSelect(ByVal g As String)
		Dim i As Integer = 0
		Dim n As Integer = -1

		' Scans the top-level nodes for one whose column 0 equals g and focuses the first match.
		' If there is no match, focus is left as it was.
		Do While i <= tlQuotes.Nodes.Count - 1 And n = -1
			If tlQuotes.Nodes(i)(0) = g Then n = i
			i += 1
		Loop

		If n <> -1 Then
			tlQuotes.SetFocusedNode(tlQuotes.Nodes(n))
		End If
	End Sub

	Private Sub AddQuoteIfEmpty()
		' Adds a quote only when both the tree and cd are empty; the returned Guid is not used.
		If tlQuotes.Nodes.Count = 0 And cd.Quotes.Count = 0 Then
			Dim g As String = tlAdd()
		End If
	End Sub

#End Region

#Region "Form_Events"

	Private Sub Mainform_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
		' Sizing runs on the first activation only, because the flag is set before any sizing
		' happens.
		If NavigatePanelAlreadyHasBeenSized Then Exit Sub
		NavigatePanelAlreadyHasBeenSized = True

		' When save and retrieve are disabled, the navigation panel is hidden and the form opens
		' maximized.
		If SaveRetrieveIsDisabled Then
			dpNavigate.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
			Me.Width = 933
			Me.WindowState = Windows.Forms.FormWindowState.Maximized
		Else
			' A working area under 1200 px wide auto-hides the panel and maximizes the form. A
			' wider screen restores the last position and window state, and a saved Minimized
			' state opens as Normal.
			If Screen.PrimaryScreen.WorkingArea.Width < 1200 Then
				dpNavigate.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
				Width = 933
				WindowState = FormWindowState.Maximized
			Else
				dpNavigate.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
				WindowState = Windows.Forms.FormWindowState.Normal
				Width = 1123
				Left = ApplicationDefaultSettings.LastWindowLeft
				Top = ApplicationDefaultSettings.LastWindowTop
				Select Case ApplicationDefaultSettings.LastWindowState
					Case FormWindowState.Maximized
						WindowState = FormWindowState.Maximized
					Case FormWindowState.Minimized
						WindowState = FormWindowState.Normal
					Case FormWindowState.Normal
						WindowState = FormWindowState.Normal
				End Select
			End If
		End If
	End Sub

	'	***************************************************************************
	Private Sub HotLinkHover(ByVal sender As System.Windows.Forms.Label, ByVal onOff As Boolean)
		'	***************************************************************************
		If onOff Then
			' The new Font keeps the family and size but has only the given style, so other styles
			' such as bold are dropped.
			sender.Font = New System.Drawing.Font(sender.Font, System.Drawing.FontStyle.Underline)
		Else
			sender.Font = New System.Drawing.Font(sender.Font, System.Drawing.FontStyle.Regular)
		End If
	End Sub

	'	***************************************************************************
	Private Sub HotLinkActive(ByVal sender As System.Windows.Forms.Label, ByVal onOff As Boolean)
		'	***************************************************************************

		If onOff Then
			' Red while the mouse is pressed, blue after release.
			sender.ForeColor = System.Drawing.Color.Red
		Else
			sender.ForeColor = System.Drawing.Color.Blue
		End If
	End Sub

	'	***************************************************************************
	Private Sub SelectAllQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.Click
		'	***************************************************************************

		tlQuotes.Selection.Set(tlQuotes.Nodes)
	End Sub

	'	***************************************************************************
	Private Sub SelectAllQuotes_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.MouseEnter
		'	***************************************************************************

		HotLinkHover(CType(sender, System.Windows.Forms.Label), True)
	End Sub

	'	***************************************************************************
	Private Sub SelectAllQuotes_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllQuotes.MouseLeave
		'	***************************************************************************

		HotLinkHover(CType(sender, System.Windows.Forms.Label), False)
	End Sub

	'	***************************************************************************
	Private Sub SelectAllQuotes_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectAllQuotes.MouseDown
		'	***************************************************************************

		HotLinkActive(CType(sender, System.Windows.Forms.Label), True)
	End Sub

	'	***************************************************************************
	Private Sub SelectAllQuotes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectAllQuotes.MouseUp
		'	***************************************************************************

		HotLinkActive(CType(sender, System.Windows.Forms.Label), False)
	End Sub

	'	***************************************************************************
	Private Sub SelectOneQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOneQuote.Click
		'	***************************************************************************

		tlQuotes.Selection.Set(tlQuotes.FocusedNode)
	End Sub

	'	***************************************************************************
	Private Sub SelectOneQuote_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOneQuote.MouseEnter
		'	***************************************************************************

		HotLinkHover(CType(sender, System.Windows.Forms.Label), True)
	End Sub

	'	***************************************************************************
	Private Sub SelectOneQuote_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOneQuote.MouseLeave
		'	***************************************************************************

		HotLinkHover(CType(sender, System.Windows.Forms.Label), False)
	End Sub

	'	***************************************************************************
	Private Sub SelectOneQuote_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectOneQuote.MouseDown
		'	***************************************************************************

		HotLinkActive(CType(sender, System.Windows.Forms.Label), True)
	End Sub

	'	***************************************************************************
	Private Sub SelectOneQuote_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectOneQuote.MouseUp
		'	***************************************************************************

		HotLinkActive(CType(sender, System.Windows.Forms.Label), False)
	End Sub

	'	***************************************************************************
	Private Sub Mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'	***************************************************************************
		TabControl.SelectedTabPageIndex = 0
	End Sub

	'	***************************************************************************
	Private Sub miAbout_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles miAbout.ItemClick
		'	***************************************************************************

		ShowAboutBox()
	End Sub

#End Region

#Region "methods"
	'	***************************************************************************
	Private Sub setDisplayNames()
		'	***************************************************************************

		Dim clientName As String
		Dim spouseName As String
		Dim agentName As String

		' ParseNames runs first, so the FirstName fields read below come from the current full
		' names.
		ParseNames()

		clientName = cd.ClientInfo.FullName
		spouseName = cd.SpouseInfo.FullName
		agentName = cd.AgentInfo.FullName

		' Empty client and spouse names give placeholder titles. A client with no spouse shows the
		' client alone, and every other case joins both names.
		If clientName = "" And spouseName = "" Then
			TabPageCouple.Text = "Enter Client Info Here"
			Me.Text = "New Client - DraraLio - v" & Application.ProductVersion
		ElseIf spouseName = "" Then
			TabPageCouple.Text = clientName
			Me.Text = clientName & " - DraraLio - v" & Application.ProductVersion
		Else
			TabPageCouple.Text = clientName & " && " & spouseName
			Me.Text = clientName & " & " & spouseName & " - DraraLio - v" & Application.ProductVersion
		End If

		' The editor labels show first names, or "Client1" and "Client2" when the full name is
		' empty.
		If clientName = "" Then Quote_Inputs_Universal1.cName.Text = "Client1" Else Quote_Inputs_Universal1.cName.Text = cd.ClientInfo.FirstName
		If spouseName = "" Then Quote_Inputs_Universal1.sName.Text = "Client2" Else Quote_Inputs_Universal1.sName.Text = cd.SpouseInfo.FirstName
		If agentName = "" Then TabPageAgent.Text = "Enter Agent Info Here" Else TabPageAgent.Text = agentName
	End Sub

    Private Sub ParseNames()

		Dim cName As ParsedName
		Dim oName As ParsedName
        Dim aName As ParsedName
		' Copies each stored full name into its text box and splits it into Family, Given and
		' Other parts, which are written back into cd with a FileAs key. The document's own FileAs
		' combines the client's FileAs with both people's name parts.
		Dim p As FullNameParser = New FullNameParser

		Dim cn As String = cd.ClientInfo.FullName
		Dim sn As String = cd.SpouseInfo.FullName
		Dim an As String = cd.AgentInfo.FullName

		cFullName.Text = cn
		sFullName.Text = sn
		aFullname.Text = an

		'----------
		'	client
		'----------
		cName = p.Parse(cn)
		cd.ClientInfo.DisplayAs = cn
		cd.ClientInfo.LastName = cName.Family
		cd.ClientInfo.FirstName = cName.Given
		cd.ClientInfo.MiddleName = cName.Other
		cd.ClientInfo.FileAs = parseFileAs(cName.Family, cName.Given, cName.Other)

		'----------
		'	spouse
		'----------
		oName = p.Parse(sn)
		cd.SpouseInfo.DisplayAs = sn
		cd.SpouseInfo.LastName = oName.Family
		cd.SpouseInfo.FirstName = oName.Given
		cd.SpouseInfo.MiddleName = oName.Other
		cd.SpouseInfo.FileAs = parseFileAs(oName.Family, oName.Given, oName.Other)

		'----------
		'	agent
		'----------
        aName = p.Parse(an)
        cd.AgentInfo.DisplayAs = an
        cd.AgentInfo.LastName = aName.Family
        cd.AgentInfo.FirstName = aName.Given
        cd.AgentInfo.MiddleName = aName.Other
        cd.AgentInfo.FileAs = parseFileAs(aName.Family, aName.Given, aName.Other)

		'----------
		'	Family
		'----------
		cd.FileAs = parseFileAs(cd.ClientInfo.FileAs, cName.Family, cName.Given, cName.Other, oName.Family, oName.Given, oName.Other)

		oName = Nothing
		cName = Nothing
        aName = Nothing
        p = Nothing
    End Sub
#End Region


End Class

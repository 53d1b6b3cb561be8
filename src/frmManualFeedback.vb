' Shows a list of feedback entries gathered from web pages for each account in the Settings table,
' and lets the user act on the rows they check. Load sets up the list columns and runs Search,
' which fetches each account's result pages, parses every row out of the HTML and adds rows it has
' not already added. Rows named in AutomationRemoval.log are then shown in silver. The command
' buttons each walk the checked rows, turning themselves off until they finish. Column 1 of a row
' holds the user, column 3 the comment and column 5 the account it came from, and every handler
' reads rows by these indexes.
Imports System.Threading
Imports System.IO
Imports System.Web

Partial Public Class frmManualFeedback

	''' <summary>
	''' Created in Load, before the list can be clicked, and reused by ColumnClick to sort by the
	''' clicked column.
	''' </summary>
	Private SortClass As AuctionListSorter

	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Adds the CS_DROPSHADOW class style only when running on Windows XP without visual themes; on
	''' every other platform the base parameters are returned unchanged.
	''' </summary>
	Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
		Get
			Dim Params As System.Windows.Forms.CreateParams = MyBase.CreateParams

			If PlatformChecks.IsWindowsXP() And Not PlatformChecks.IsAppThemed() Then
				Params.ClassStyle = Params.ClassStyle Or &H20000 'CS_DROPSHADOW
			End If

			Return Params
		End Get
	End Property

	Private Function StripDoubleSpaces(ByVal Item As String) As String
		'=====================================================================
		' Removes all double spaces
		'=====================================================================

		Dim n As Integer

		' Each pass looks for the next space after position n; the loop ends once InStr finds none
		' and returns 0.
		Do
			n = InStr(n + 1, Item, " ")

			If n > 0 Then
				Dim i As Integer = InStr(n, Item, "  ")

				If i > 0 Then
					Item = Microsoft.VisualBasic.Left(Item, n - 1) & Mid(Item, i + 1)
				End If
			End If
		Loop Until n = 0

		Return Item
	End Function

	Private Sub frmManualFeedback_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'=====================================================================
		' Handles the form's Load event
		'=====================================================================

		Cursor = Cursors.WaitCursor

		Me.Icon = AppResources.MainForm.Icon

		' Set up our listview columns
		With LstAuctions
			' Sub-item order fixed here is the one Search adds values in and every handler reads
			' by index; the last column has width 0, so it exists but is hidden.
			.Columns.Add("Feedback Score", 60, HorizontalAlignment.Left)
			.Columns.Add("User ID", 85, HorizontalAlignment.Left)
			.Columns.Add("Comment", 295, HorizontalAlignment.Left)
			.Columns.Add("Item #", 125, HorizontalAlignment.Left)
			.Columns.Add("Status", 80, HorizontalAlignment.Left)
			.Columns.Add("Comment ID", 0, HorizontalAlignment.Left)
		End With

		' Must exist before the user can click a column header, because ColumnClick calls it
		' without a null check.
		SortClass = New AuctionListSorter(LstAuctions)

		' Bring up form
		Show()

		' Search For Feedback
		Search()

		' Make listview visible
		LblSearch.Visible = False
		' The list and buttons stay hidden until Search returns, so nothing can be checked while
		' rows are still being added.
		LstAuctions.Visible = True

		' Show All Command Buttons
		CmdPostComments.Visible = True
		CmdRequestFeedback.Visible = True
		CmdMutualWithdrawal.Visible = True
		CmdEmail.Visible = True
		CmdView.Visible = True
		ChkAll.Visible = True

		Cursor = Cursors.Arrow
		Refresh()
	End Sub

	Private Sub Search()
		'=====================================================================
		' Scans the user's feedback pages for feedback
		'=====================================================================

		Dim Page As String
		Dim Snippet As String
		Dim PageNumber As Integer

		Dim bAlreadyExists As Boolean

		Dim ResultsEnd As Integer
		Dim x As Integer
		Dim Temp As Integer
		Dim LookFor As Integer
		Dim NextTemp As Integer
		Dim CellStart As Integer
		Dim CellEnd As Integer
		Dim i As Integer

		Dim Comment As String
		Dim Username As String

		Dim FeedbackClassType As Integer

		Dim ItemNumber As String
		Dim DateString As String
		Dim AccountName As String

		' Make sure we have an eBay username since we can read any user's feedback this way
		If AppConfig.Data.Tables("Settings").Rows.Count = 0 Then
			' If the settings form is not open then show it
			If AppResources.SettingsOpen = False Then
				' SettingsOpen stops a second settings window from opening if the user tries to
				' search again while one is showing.
				Dim objSettings As New frmSettings

				AppResources.SettingsOpen = True
				objSettings.Show()

				' Picks the tab whose caption is exactly "eBay"; if no tab has that caption, the
				' window keeps its default tab.
				For x = 0 To objSettings.Pane.TabPages.Count - 1
					If objSettings.Pane.TabPages(x).Text = "eBay" Then
						objSettings.Pane.SelectedTab = objSettings.Pane.TabPages(x)
					End If
				Next
			End If

			' The message is shown and the search stops whether or not the settings window was
			' opened above.
			MsgBox("You must specify your eBay Username on the Feedback Settings window before you can search for YOUR feedback.", MsgBoxStyle.OkOnly, "No Settings")
			Exit Sub
		End If

		' Each row of the Settings table is one account; the rows from all accounts end up in the
		' same list.
		For x = 0 To AppConfig.Data.Tables("Settings").Rows.Count - 1
			' Each account starts again at page 1. Setting PageNumber to 0 ends the page loop.
			PageNumber = 1

			AccountName = CStr(AppConfig.Data.Tables("Settings").Rows(x)("Username"))

			AppResources.ChatLog.Clear()
			AppResources.ChatLog.Write("Retrieving Comments For User " & AccountName & " (Page 1)", 1, -1)

			' Called once per account before its pages are fetched.
			WebFeedbackClient.GetAPICommentStatus(AccountName)

			Do
				LblSearch.Text = "Searching Page " & PageNumber.ToString

				' The page number goes into the size parameter of the query string; the account
				' name is URL-encoded so spaces or symbols in it cannot break the query.
				Page = WebFeedbackClient.GetPage("https://offer.ebayadvertising.com/ads4/reportstatus.php?uid=" & HttpUtility.UrlEncode(AccountName) & "&price=30&size=" & PageNumber.ToString & "&order=0&nid=9&uv=a", AccountName)

				' Determine where the good stuff starts
				Temp = InStr(1, Page, "<", CompareMethod.Binary)

				' A page with no "<" at all has no markup, so its title is shown as an error. Exit
				' Sub ends the whole search, skipping the rest of the accounts and the silver
				' marking at the end.
				If Temp = 0 Then
					' Error
					Snippet = Utilities.Parse("<title>", Page)
					AppResources.ChatLog.Clear()
					AppResources.ChatLog.Write("<b>" & Snippet & "</b>", 3, -1)
					AppResources.Popup.Show("<b>" & Snippet & "</b>", 1, 6000)
					Exit Sub
				Else
					' Find the end of the table with actual results
					ResultsEnd = InStr(Temp, Page, "<table actual rows>", CompareMethod.Binary)

					' Without the end marker there is no bound on the results, so the page is
					' treated as an error in the same way.
					If ResultsEnd = 0 Then
						Snippet = Utilities.Parse("<title>", Page)
						AppResources.ChatLog.Clear()
						AppResources.ChatLog.Write("<b>" & Snippet & "</b>", 3, -1)
						AppResources.Popup.Show("<b>" & Snippet & "</b>", 1, 6000)
						Exit Sub
					End If

					' Each "&price=30" found before ResultsEnd starts one result row; InStr
					' returning 0, or a match at or after ResultsEnd, sets Temp to 0 and ends the
					' row loop.
					Do
						Temp = InStr(Temp + 1, Page, "&price=30", CompareMethod.Binary)

						LookFor = InStr(Temp + 1, Page, "offer rows>", CompareMethod.Binary)

						' See if we're at the end
						If Temp >= ResultsEnd Then
							Temp = 0
						End If

						If Temp > 0 Then
							' We found a transaction
							NextTemp = InStr(LookFor, Page, "<td align=", CompareMethod.Binary)
							' The 11 added to LookFor is the length of "offer rows>", so the
							' comment starts right after that marker and runs up to the next "<td
							' align=".
							Comment = Mid(Page, LookFor + 11, NextTemp - LookFor - 11)
							Comment = HttpUtility.UrlDecode(Comment)

							LookFor = InStr(NextTemp, Page, "<td>", CompareMethod.Binary)
							NextTemp = InStr(LookFor, Page, "<td align=", CompareMethod.Binary)

							Username = Mid(Page, LookFor + 5, NextTemp - LookFor - 5)

							' Grab the item cell
							CellStart = InStrRev(Page, ResourceLoader.ResolveString(1243298993), Temp, CompareMethod.Binary)
							CellStart = InStr(CellStart, Page, ResourceLoader.ResolveString(1243298908), CompareMethod.Binary)
							CellEnd = InStr(CellStart, Page, ResourceLoader.ResolveString(1243298888), CompareMethod.Binary)

							ItemNumber = Mid(Page, CellStart + 5, CellEnd - CellStart - 5)

							' A struck-out item holds a nested row, so the text is cut from that
							' nested row onward and the closing strike tag is dropped.
							If Microsoft.VisualBasic.Left(ItemNumber, 8) = "<strike>" Then
								' Skip the nested table row
								CellStart = InStr(1, ItemNumber, "<tr", CompareMethod.Binary)
								ItemNumber = Mid(ItemNumber, CellStart + 2)
								ItemNumber = Replace(ItemNumber, "</strike>", String.Empty)
							End If

							ItemNumber = HttpUtility.HtmlDecode(ItemNumber)

							LookFor = InStr(CellEnd, Page, "<td><img src=", CompareMethod.Binary)

							' When no image cell follows, the row has no date.
							DateString = String.Empty

							' With no image cell, DateString stays empty, and the "<table" check
							' below then finds nothing to cut.
							If LookFor > 0 Then
								NextTemp = InStr(LookFor, Page, ResourceLoader.ResolveString(1243298908), CompareMethod.Binary)
								CellStart = InStr(NextTemp, Page, "</a>", CompareMethod.Binary)

								DateString = Mid(Page, NextTemp + 5, CellStart - NextTemp - 5)
							End If

							NextTemp = InStr(1, DateString, "<table", CompareMethod.Binary)

							If NextTemp > 0 Then
								DateString = Mid(DateString, 1, NextTemp - 1)
							End If

							' The second "<tr bgcolor=" after the row marker carries the rating
							' class, so the first match is skipped.
							CellStart = InStr(Temp, Page, "<tr bgcolor=", CompareMethod.Binary)
							CellStart = InStr(CellStart + 1, Page, "<tr bgcolor=", CompareMethod.Binary)

							CellEnd = InStr(CellStart + 1, Page, ">", CompareMethod.Binary) ' look for the > after <tr bgcolor=

							' Determine what type of feedback this is
							Snippet = (Mid(Page, CellStart + 8, CellEnd - CellStart - 8)).ToLower.Trim

							' The checks run in this order, so a later match wins: text holding
							' both "positive" and "negative" gives 1. With no match the value
							' stays 0, and the image index below becomes -1, so the row shows no
							' icon.
							FeedbackClassType = 0

							If InStr(1, Snippet, "positive", CompareMethod.Binary) > 0 Then FeedbackClassType = 3
							If InStr(1, Snippet, "neutral", CompareMethod.Binary) > 0 Then FeedbackClassType = 2
							If InStr(1, Snippet, "negative", CompareMethod.Binary) > 0 Then FeedbackClassType = 1

							' See if item already exists in our list
							bAlreadyExists = False

							' If there are no items then this obviously is a NEW Feedback
							If LstAuctions.Items.Count > 0 Then
								' A row counts as a duplicate when both its comment (column 3) and
								' user (column 1) match, so the same comment from another user is
								' still added.
								For i = 0 To LstAuctions.Items.Count - 1
									' If this feedback has already been found by our search
									If LstAuctions.Items(i).SubItems(3).Text = Comment AndAlso LstAuctions.Items(i).SubItems(1).Text = Username Then
										bAlreadyExists = True
										Exit For
									End If
								Next
							End If

							If bAlreadyExists = False Then
								' Image index is the class minus one: positive 3 gives 2, neutral
								' 2 gives 1, negative 1 gives 0.
								With LstAuctions.Items.Add(String.Empty, FeedbackClassType - 1)
									.SubItems.Add(Username)
									.SubItems.Add(ItemNumber)
									.SubItems.Add(Comment)
									.SubItems.Add(DateString)
									.SubItems.Add(AccountName)
								End With
							End If

							' Lets the form repaint while parsing, since the whole search runs on
							' the UI thread.
							Application.DoEvents()

							' Moves the next search start past the current row's marker.
							Temp += 1
						End If

						Application.DoEvents()
					Loop Until Temp = 0

					' A "<!-- Navigation -->" marker means there is another page, so PageNumber
					' grows by one; without it PageNumber is set to 0, which ends this account's
					' page loop.
					If InStr(1, Page, "<!-- Navigation -->", CompareMethod.Binary) > 0 Then
						' We have another page of feedback
						PageNumber += 1
					Else
						PageNumber = 0
					End If
				End If
			Loop Until PageNumber = 0
		Next x

		' Grey out the feedback that has already been logged
		If LstAuctions.Items.Count > 0 Then
			' Silver marks rows whose user and comment already form a line in
			' AutomationRemoval.log.
			For Temp = 0 To LstAuctions.Items.Count - 1
				Comment = LstAuctions.Items(Temp).SubItems(3).Text
				Username = LstAuctions.Items(Temp).SubItems(1).Text

				If FeedbackTagExists(Username, Comment) = True Then
					LstAuctions.Items(Temp).ForeColor = Color.Silver
				End If
			Next
		End If

		ListViewRefresher.RefreshItems(LstAuctions)

	End Sub

	''' <summary>
	''' For each checked row, fetches the user's page, decides whether the reply on it names the
	''' row's account, records the result, and removes the recorded rows from the list.
	''' </summary>
	Private Sub CmdPostComments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPostComments.Click
		'=====================================================================
		' Checks the checked feedback for replies and records the result
		'=====================================================================

		If LstAuctions.CheckedItems.Count = 0 Then
			Beep()

			Exit Sub
		End If

		' Buttons are turned off while this runs, so a second click cannot start over the same
		' checked rows.
		CmdEmail.Enabled = False
		ChkAll.Enabled = False
		CmdPostComments.Enabled = False
		CmdRequestFeedback.Enabled = False
		CmdMutualWithdrawal.Enabled = False

		Cursor = Cursors.WaitCursor

		' Set for the length of this loop and cleared once it ends.
		AppResources.SearchInProgress = True

		Dim i As Integer
		Dim Temp As Integer
		Dim LookFor As Integer

		Dim Comment As String
		Dim Username As String

		Dim intIndex As Integer
		Dim Comments() As Integer

		Dim AccountName As String
		Dim HTML As String

		Dim Replied As Boolean

		Dim Page As String

		For i = 0 To LstAuctions.Items.Count - 1
			If LstAuctions.Items(i).Checked = True Then
				' Grab the selected feedback's information
				Comment = LstAuctions.Items(i).SubItems(3).Text
				Username = LstAuctions.Items(i).SubItems(1).Text
				AccountName = LstAuctions.Items(i).SubItems(5).Text

				Replied = False
				HTML = WebFeedbackClient.GetPage(ResourceLoader.ResolveString(1243299322) & Username, String.Empty)

				Dim LowerHTML As String = HTML.ToLower

				' A row whose page comes back empty is neither recorded nor removed, so it stays
				' checked in the list.
				If HTML <> String.Empty And HTML IsNot Nothing Then
					Dim NotSubject As Boolean = False

					If InStr(1, LowerHTML, "comment is not subject to feedback control") > 0 Then
						NotSubject = True
					End If

					' The start markers are tried in this order, and the first one found sets
					' Temp.
					Temp = InStr(1, LowerHTML, "<br /><br /><br />[")

					If Temp = 0 Then
						Temp = InStr(1, LowerHTML, "< <")
					End If

					If Temp = 0 Then
						Temp = InStr(1, LowerHTML, "<[<")
					End If

					If Temp = 0 Then
						Temp = InStr(1, LowerHTML, "<c[<")
					End If

					If Temp = 0 Then
						Temp = InStr(1, LowerHTML, "<")
					End If

					If Temp = 0 Then
						Temp = InStr(1, LowerHTML, "<response[<")
					End If

					If Temp > 0 Then
						' Reply text is read from a different place depending on whether the page
						' says the comment is not subject to feedback control.
						If NotSubject = True Then
							Temp = InStr(Temp, LowerHTML, "<button")

							If Temp > 0 Then
								LookFor = InStr(Temp, LowerHTML, "<`<")

								If LookFor > 0 Then
									' The reply text starts 21 characters past "<button" and runs
									' up to the next "<`<". It is HTML-decoded, then URL-decoded,
									' and line breaks and non-breaking spaces are removed before
									' it is compared with the account.
									Page = Mid(HTML, Temp + 21, LookFor - Temp - 21)

									Page = HttpUtility.HtmlDecode(Page)
									Page = HttpUtility.UrlDecode(Page)
									Page = Page.Replace("<br/>", String.Empty)
									Page = Page.Replace(Chr(160), String.Empty) ' get rid of non-breaking space

									If AccountName.ToLower.Trim = Page.ToLower.Trim Then
										Replied = True
									End If
								End If
							End If
						Else
							Temp = InStr(Temp, HTML, "<regards>")

							If Temp > 0 Then
								LookFor = InStr(Temp, HTML, "<td align=")

								If LookFor > 0 Then
									' The 9 skipped characters are the length of "<regards>"; the
									' comparison ignores case and surrounding spaces.
									Page = Mid(HTML, Temp + 9, LookFor - Temp - 9).ToLower.Trim
									Page = HttpUtility.UrlDecode(Page)

									If AccountName.ToLower.Trim = Page.ToLower.Trim Then
										Replied = True
									End If
								End If
							End If
						End If
					End If

					' Record the result
					FeedbackRecorder.WriteReply(Comment, Username, LstAuctions.Items(i).SubItems(2).Text, False, AccountName, Replied)

					' Slot 0 is never used: the first recorded row goes in slot 1, so intIndex
					' also counts the rows recorded.
					intIndex += 1
					ReDim Preserve Comments(intIndex)

					Comments(intIndex) = i
				End If
			End If
		Next

		If intIndex > 0 Then
			' Now remove the recorded lines from the list
			i = intIndex

			' Rows are removed from the highest slot down. The indexes were stored in ascending
			' order, so removing the later rows first keeps the earlier indexes valid. For
			' example, rows 2 and 5 are stored in slots 1 and 2, and row 5 is removed before row
			' 2.
			Do Until i < 1
				LstAuctions.Items(Comments(i)).Remove()
				i -= 1
			Loop
		End If

		AppResources.SearchInProgress = False

		ListViewRefresher.RefreshItems(LstAuctions)

		Cursor = Cursors.Arrow

		CmdPostComments.Enabled = True
		CmdRequestFeedback.Enabled = True
		CmdMutualWithdrawal.Enabled = True
		CmdEmail.Enabled = True
		ChkAll.Enabled = True

	End Sub

	''' <summary>
	''' For each checked row where EmailAddressParser.Extract returns a non-empty value, logs the
	''' request, writes a line to AutomationRemoval.log, turns the row silver and records the
	''' request.
	''' </summary>
	Private Sub CmdRequestFeedback_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRequestFeedback.Click
		'=====================================================================
		' Sends feedback requests for the checked items
		'=====================================================================

		If LstAuctions.CheckedItems.Count = 0 Then
			Beep()

			Exit Sub
		End If

		CmdPostComments.Enabled = False
		CmdRequestFeedback.Enabled = False
		CmdMutualWithdrawal.Enabled = False
		CmdEmail.Enabled = False
		ChkAll.Enabled = False
		Cursor = Cursors.WaitCursor

		Dim i As Integer
		Dim Username As String
		Dim Item As String

		Dim ID As String

		Dim strResponse As String

		Dim strFile As String

		Dim objStreamWriter As StreamWriter

		' AppendText creates the log if it is missing. Each request adds one line, and the
		' file is closed after the loop, also when a row fails.
		objStreamWriter = File.AppendText(AppDomain.CurrentDomain.BaseDirectory & "\AutomationRemoval.log")

		Try
			For i = 0 To LstAuctions.Items.Count - 1
				If LstAuctions.Items(i).Checked = True Then

					' As named here, Username holds the comment column (3) and Item holds the user
					' column (1).
					Username = LstAuctions.Items(i).SubItems(3).Text
					Item = LstAuctions.Items(i).SubItems(1).Text
					ID = LstAuctions.Items(i).SubItems(2).Text
					strFile = LstAuctions.Items(i).SubItems(5).Text

					strResponse = EmailAddressParser.Extract(Username)

					If strResponse <> String.Empty Then
						AppResources.ChatLog.Write("Sent <b>" & Username & "</b> " & strResponse & ">", 1, -1)

						' This exact line format is what FeedbackTagExists searches for on the next
						' load. Keep both in step.
						objStreamWriter.WriteLine(Item & ": http://www.ebay.com/fb/FeedBack.asp?User=" & Username)

						' Mark this as done
						LstAuctions.Items(i).ForeColor = Color.Silver

						' Reads Subject from the first row of the Requests table, so that table
						' needs at least one row once any request is made.
						FeedbackRecorder.WriteReply(CStr(AppConfig.Data.Tables("Requests").Rows(0)("Subject")), strFile, Username, Item, ID, strResponse, False)

					End If
				End If
			Next
		Finally
			objStreamWriter.Close()
		End Try

		Cursor = Cursors.Arrow

		CmdPostComments.Enabled = True
		CmdRequestFeedback.Enabled = True
		CmdMutualWithdrawal.Enabled = True
		CmdEmail.Enabled = True
		ChkAll.Enabled = True
	End Sub

	''' <summary>
	''' Returns True only when a whole line of AutomationRemoval.log equals the built string
	''' exactly, case included. A missing file gives False, and reading stops at the first match.
	''' </summary>
	Private Function FeedbackTagExists(ByVal strUsername As String, ByVal strItemNumber As String) As Boolean
		'=====================================================================
		' Scans our AutomationRemoval.log file and returns true or false if
		' the entry has already been logged
		'=====================================================================

		Dim bFound As Boolean
		' The string is the user column, then the URL text, then the comment column, the same
		' order CmdRequestFeedback_Click writes its lines in.
		Dim strSearch As String = strUsername & ": http://www.ebay.com/fb/FeedBack.asp?User=" & strItemNumber
		Dim objFileInfo As New FileInfo(AppDomain.CurrentDomain.BaseDirectory & "\AutomationRemoval.log")
		Dim objStreamReader As StreamReader

		If objFileInfo.Exists = True Then
			objStreamReader = File.OpenText(AppDomain.CurrentDomain.BaseDirectory & "\AutomationRemoval.log")

			Do While objStreamReader.Peek <> -1
				Dim strTemp As String = objStreamReader.ReadLine

				If strTemp = strSearch Then
					bFound = True
					Exit Do
				End If
			Loop

			objStreamReader.Close()
		End If

		Return bFound
	End Function

	''' <summary>
	''' Passes each checked row's comment, user and account to
	''' FeedbackRecorder.RemoveAutomationTags. The rows stay in the list unchanged.
	''' </summary>
	Private Sub CmdMutualWithdrawal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMutualWithdrawal.Click
		'=====================================================================
		' Removes the automation tags
		'=====================================================================

		If LstAuctions.CheckedItems.Count = 0 Then
			Beep()

			Exit Sub
		End If

		CmdPostComments.Enabled = False
		CmdRequestFeedback.Enabled = False
		CmdMutualWithdrawal.Enabled = False
		CmdEmail.Enabled = False
		ChkAll.Enabled = False

		Cursor = Cursors.WaitCursor

		Dim Username As String
		Dim Item As String
		Dim ID As String
		Dim strFile As String

		Dim i As Integer

		For i = 0 To LstAuctions.Items.Count - 1
			If LstAuctions.Items(i).Checked = True Then

				Username = LstAuctions.Items(i).SubItems(3).Text
				Item = LstAuctions.Items(i).SubItems(1).Text
				ID = LstAuctions.Items(i).SubItems(2).Text
				strFile = LstAuctions.Items(i).SubItems(5).Text
				FeedbackRecorder.RemoveAutomationTags(Username, Item, strFile)
			End If
		Next

		Cursor = Cursors.Arrow

		CmdPostComments.Enabled = True
		CmdRequestFeedback.Enabled = True
		CmdMutualWithdrawal.Enabled = True
		CmdEmail.Enabled = True
		ChkAll.Enabled = True
	End Sub

	Private Sub LstAuctions_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstAuctions.DoubleClick

	End Sub

	''' <summary>
	''' Checks or unchecks every row to match the box, then returns focus to the list.
	''' </summary>
	Private Sub ChkAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkAll.CheckedChanged
		'=====================================================================
		' Allows user to mark/unmark all items
		'=====================================================================

		Dim i As Integer

		For i = 0 To LstAuctions.Items.Count - 1
			LstAuctions.Items(i).Checked = ChkAll.Checked
		Next

		LstAuctions.Focus()
	End Sub

	''' <summary>
	''' Collects the addresses extracted from the comment column of the checked rows and opens a
	''' single URL for all of them.
	''' </summary>
	Private Sub CmdEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEmail.Click
		'=====================================================================
		' Sends an email to the checked buyers
		'=====================================================================

		If LstAuctions.CheckedItems.Count = 0 Then
			Beep()

			Exit Sub
		End If

		CmdPostComments.Enabled = False
		CmdRequestFeedback.Enabled = False
		CmdMutualWithdrawal.Enabled = False
		CmdEmail.Enabled = False
		ChkAll.Enabled = False
		Cursor = Cursors.WaitCursor

		Dim i As Integer
		Dim Address As String
		Dim Recipients As String

		For i = 0 To LstAuctions.Items.Count - 1
			If LstAuctions.Items(i).Checked = True Then
				' Rows where no address is extracted are skipped without notice.
				Address = EmailAddressParser.Extract(LstAuctions.Items(i).SubItems(3).Text)

				If Address <> String.Empty Then
					' The separator goes only between addresses, so one address gives the URL with
					' no separator at all.
					If Recipients = String.Empty Then
						Recipients = Address
					Else
						Recipients = Recipients & ResourceLoader.ResolveString(1243291443) & Address
					End If
				End If
			End If
		Next

		' If no checked row yielded an address, nothing is opened.
		If Recipients <> String.Empty Then
			Utilities.OpenUrl(ResourceLoader.ResolveString(1243299420) & Recipients)
		End If

		Cursor = Cursors.Arrow

		CmdPostComments.Enabled = True
		CmdRequestFeedback.Enabled = True
		CmdMutualWithdrawal.Enabled = True
		CmdEmail.Enabled = True
		ChkAll.Enabled = True
	End Sub

	''' <summary>
	''' Clicking a row flips its check mark. Only the first selected item is toggled, and an empty
	''' selection does nothing.
	''' </summary>
	Private Sub LstAuctions_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstAuctions.SelectedIndexChanged
		'=====================================================================
		' Toggles the check mark of the selected item
		'=====================================================================

		If LstAuctions.SelectedItems.Count <> 0 Then
			If LstAuctions.SelectedItems(0).Checked Then
				LstAuctions.SelectedItems(0).Checked = False
			Else
				LstAuctions.SelectedItems(0).Checked = True
			End If
		End If
	End Sub

	Private Sub LstAuctions_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LstAuctions.ColumnClick
		SortClass.SortBy(e.Column)
	End Sub

	''' <summary>
	''' Opens one feedback URL for each checked row, built from Utilities.GetScore() and the row's
	''' user column.
	''' </summary>
	Private Sub CmdView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdView.Click
		'=====================================================================
		' Views the eBay feedback
		'=====================================================================

		If LstAuctions.CheckedItems.Count = 0 Then
			Beep()

			Exit Sub
		End If

		Dim i As Integer
		Dim Username As String

		For i = 0 To LstAuctions.Items.Count - 1
			If LstAuctions.Items(i).Checked = True Then
				Username = LstAuctions.Items(i).SubItems(1).Text
				Utilities.OpenUrl("http://feedback.ebay.com/ws/eBayISAPI.dll?ViewItem&Item=" & Utilities.GetScore() & "&Requested=" & Username)
				' After each URL opens, events are processed and the loop pauses for one second
				' before the next row.
				Application.DoEvents()
				Thread.Sleep(1000)
			End If
		Next
	End Sub
End Class

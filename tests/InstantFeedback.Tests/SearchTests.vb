Imports System.Threading

Public Class SearchTests
    ''' <summary>
    ''' Tag log the program writes beside the test binaries. Each line is a user name, then Tag,
    ''' then the comment text.
    ''' </summary>
    Private Shared ReadOnly TagLog As String = AppDomain.CurrentDomain.BaseDirectory & "\AutomationRemoval.log"
    ''' <summary>
    ''' The xdg-open script appends every address the program opens to this file, one per line, and
    ''' OpenedAddresses reads it back.
    ''' </summary>
    Private Shared ReadOnly Opened As String = Path.Combine(Path.GetTempPath(), "opened-addresses.txt")
    Private Const Tag As String = ": http://www.ebay.com/fb/FeedBack.asp?User="

    ''' <summary>
    ''' Puts a stand-in for the system's URL handler first on PATH: it records each address.
    ''' </summary>
    Shared Sub New()
        Dim folder = Path.Combine(Path.GetTempPath(), "url-handler")
        Directory.CreateDirectory(folder)
        ' The script appends its first argument to Opened, so several opens in one test leave
        ' several lines.
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & Opened & "'" & vbLf)
        ' The file must be executable for a PATH lookup to find it, and WaitForExit makes sure
        ' chmod has finished before PATH changes.
        Process.Start("chmod", "+x " & Path.Combine(folder, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with an empty site and no
    ''' tag, opened-address or account log files. File.Delete does nothing when a file is missing.
    ''' </summary>
    Public Sub New()
        FeedbackSite.Reset()
        For Each name In {TagLog, Opened, AppConfig.DataFile("alice.log"), AppConfig.DataFile("bob.log")}
            File.Delete(name)
        Next
    End Sub

    ''' <summary>
    ''' Starts the program with these accounts and opens Search for feedback from the main window.
    ''' </summary>
    Private Function Search(ParamArray accounts() As String) As frmManualFeedback
        ' StartProgram closes any window left from an earlier call, so OpenForm at the end finds
        ' the window this click opened.
        Ui.StartProgram()
        For Each account In accounts
            ' Each account becomes one Settings row. With none, the click shows the missing user
            ' name message instead.
            AppConfig.Data.Tables("Settings").Rows.Add(account)
        Next
        ' This text becomes the first tab-separated field of each account log line that Request
        ' feedback writes.
        AppConfig.Data.Tables("Requests").Rows.Add("Please leave feedback")
        AppResources.MainForm.tsbSearch.PerformClick()
        Return Ui.OpenForm(Of frmManualFeedback)()
    End Function

    ''' <summary>
    ''' alice's page holds a row with an address and one without; bob's a row with an address.
    ''' </summary>
    Private Function SearchTwoAccounts() As frmManualFeedback
        FeedbackSite.Pages(FeedbackSite.PageAddress("alice", 1)) = FeedbackSite.Page(False,
            FeedbackSite.Row("carl", "501", "Thanks carl@example.com", "positive"),
            FeedbackSite.Row("dana", "502", "No address here", "neutral"))
        FeedbackSite.Pages(FeedbackSite.PageAddress("bob", 1)) = FeedbackSite.Page(False,
            FeedbackSite.Row("erin", "503", "Write to erin@example.org", "negative"))
        Return Search("alice", "bob")
    End Function

    Private Function Rows(ByVal f As frmManualFeedback) As List(Of String)
        ' SubItems(0) is skipped and the rest are joined with bars, so a row reads user, number,
        ' comment, date, account.
        Return f.LstAuctions.Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(1).Select(Function(s) s.Text))).ToList()
    End Function

    Private Sub Check(ByVal f As frmManualFeedback, ParamArray users() As String)
        For Each item As ListViewItem In f.LstAuctions.Items
            ' Rows are matched on SubItems(1), the user name, and every other row is unchecked.
            ' Each call therefore replaces the earlier checks rather than adding to them.
            item.Checked = users.Contains(item.SubItems(1).Text)
        Next
    End Sub

    Private Function OpenedAddresses(ByVal count As Integer) As String()
        Dim waited = Stopwatch.StartNew()
        ' Polls every 50 ms for up to 5 s until the file has count lines. With count 0 and no
        ' file, it waits the full 5 s, which leaves time for any unwanted open to show up.
        Do While waited.ElapsedMilliseconds < 5000 AndAlso (Not File.Exists(Opened) OrElse File.ReadAllLines(Opened).Length < count)
            Thread.Sleep(50)
        Loop
        ' The extra 200 ms lets lines beyond count arrive, so callers that check the exact length
        ' also catch surplus opens.
        Thread.Sleep(200)
        Return If(File.Exists(Opened), File.ReadAllLines(Opened), New String() {})
    End Function

    <Fact>
    Public Sub ListsEachAccountsEntriesPageAfterPage()
        ' The space in the account name reaches the site as a plus. The True flag on page 1 is
        ' what the final request list expects to lead on to page 2.
        FeedbackSite.Pages(FeedbackSite.PageAddress("al+ice", 1)) = FeedbackSite.Page(True, FeedbackSite.Row("carl", "501", "Great buyer", "positive"))
        FeedbackSite.Pages(FeedbackSite.PageAddress("al+ice", 2)) = FeedbackSite.Page(False,
            FeedbackSite.Row("carl", "501", "Great buyer", "positive"), FeedbackSite.Row("dana", "502", "Slow payment", "neutral"))
        FeedbackSite.Pages(FeedbackSite.PageAddress("bob", 1)) = FeedbackSite.Page(False, FeedbackSite.Row("erin", "503", "Never paid", "negative"))
        Ui.Run(Sub()
                   Dim f = Search("al ice", "bob")
                   ' carl appears on both pages but is listed once, and the rows keep page order,
                   ' then account order.
                   Assert.Equal({"carl|98908501|Great buyer|98908Dec-15-26|al ice",
                                 "dana|98908502|Slow payment|98908Dec-15-26|al ice",
                                 "erin|98908503|Never paid|98908Dec-15-26|bob"}, Rows(f))
                   ' Image index follows the rating: positive 2, neutral 1, negative 0.
                   Assert.Equal({2, 1, 0}, f.LstAuctions.Items.Cast(Of ListViewItem).Select(Function(i) i.ImageIndex))
                   Assert.Contains("Retrieving Comments For User bob (Page 1)", AppResources.ChatLog.Text)
                   Assert.True(f.LstAuctions.Visible)
               End Sub)
        ' For each account the search requests its base address first, then its pages in order.
        Assert.Equal({FeedbackSite.Address & "al+ice", FeedbackSite.PageAddress("al+ice", 1), FeedbackSite.PageAddress("al+ice", 2),
                      FeedbackSite.Address & "bob", FeedbackSite.PageAddress("bob", 1)}, FeedbackSite.Requested)
    End Sub

    <Fact>
    Public Sub PageWithoutMarkupOrEndMarkerEndsTheSearchWithItsTitle()
        ' This page has a title but was not built by FeedbackSite.Page, so the search stops at
        ' alice. It puts the title in bold in the chat log and in a popup.
        FeedbackSite.Pages(FeedbackSite.PageAddress("alice", 1)) = "<html><title>Down for maintenance</title>" & FeedbackSite.Row("carl", "501", "Great buyer", "positive")
        FeedbackSite.Pages(FeedbackSite.PageAddress("bob", 1)) = FeedbackSite.Page(False, FeedbackSite.Row("erin", "503", "Never paid", "negative"))
        Ui.Run(Sub()
                   Dim f = Search("alice", "bob")
                   Assert.Empty(f.LstAuctions.Items)
                   Assert.Equal("<b>Down for maintenance</b>", AppResources.ChatLog.Text.Trim())
                   Dim popup = Application.OpenForms.Cast(Of Form).Single(Function(p) p.Controls.Count = 1 AndAlso p.Controls(0).Text = "<b>Down for maintenance</b>")
                   Dim waited = Stopwatch.StartNew()
                   ' DoEvents keeps the UI thread pumping while the loop waits, so the popup can
                   ' close itself, which the range below expects after 4 to 8 s.
                   Do While popup.Visible AndAlso waited.ElapsedMilliseconds < 8000
                       Application.DoEvents()
                       Thread.Sleep(50)
                   Loop
                   Assert.False(popup.Visible)
                   Assert.InRange(waited.ElapsedMilliseconds, 4000, 8000)

                   FeedbackSite.Pages(FeedbackSite.PageAddress("alice", 1)) = "Service unavailable"
                   f = Search("alice", "bob")
                   Assert.Empty(f.LstAuctions.Items)
                   ' A page with no title at all leaves an empty bold pair.
                   Assert.Equal("<b></b>", AppResources.ChatLog.Text.Trim())
               End Sub)
        Assert.DoesNotContain(FeedbackSite.PageAddress("bob", 1), FeedbackSite.Requested)
    End Sub

    <Fact>
    Public Sub WithoutAccountOpensSettingsOnceUntilItIsClosed()
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   For Each round In {1, 2}
                       ' Each WhenMessage answers only one message box, so it is registered again
                       ' before every click that should show one. Two rounds of two clicks give
                       ' four messages.
                       Ui.WhenMessage(Sub(text) messages.Add(text))
                       Dim f = Search()
                       Assert.Empty(f.LstAuctions.Items)
                       Assert.Single(Application.OpenForms.OfType(Of frmSettings))
                       Ui.WhenMessage(Sub(text) messages.Add(text))
                       AppResources.MainForm.tsbSearch.PerformClick()
                       Assert.Single(Application.OpenForms.OfType(Of frmSettings))
                   Next
               End Sub)
        Assert.Equal(4, messages.Count)
        Assert.All(messages, Sub(m) Assert.StartsWith("You must specify your eBay Username", m))
    End Sub

    <Fact>
    Public Sub PostCommentsKeepsRowsWhoseReplyPageCannotBeRead()
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   Check(f, "carl", "erin")
                   ' Only feedback pages are registered, so posting fails for both checked rows.
                   ' All three rows stay, the button is enabled again, and no account log is
                   ' written.
                   f.CmdPostComments.PerformClick()
                   Assert.Equal(3, f.LstAuctions.Items.Count)
                   Assert.True(f.CmdPostComments.Enabled)
               End Sub)
        Assert.False(File.Exists(AppConfig.DataFile("alice.log")))
        Assert.False(File.Exists(AppConfig.DataFile("bob.log")))
    End Sub

    <Fact>
    Public Sub RequestFeedbackTagsGreysAndRecordsRowsWithAnAddress()
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   f.ChkAll.Checked = True
                   f.CmdRequestFeedback.PerformClick()
                   ' Every checked row with an address turns silver. dana is checked too but has
                   ' no address, so she keeps her colour and is neither sent nor logged.
                   Assert.Equal({Color.Silver, Color.Silver}, f.LstAuctions.Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems(1).Text <> "dana").Select(Function(i) i.ForeColor))
                   Assert.NotEqual(Color.Silver, f.LstAuctions.Items(1).ForeColor)
                   Assert.Contains("Sent <b>Thanks carl@example.com</b> carl@example.com>", AppResources.ChatLog.Text)
                   Assert.DoesNotContain("No address here", AppResources.ChatLog.Text)
               End Sub)
        Assert.Equal({"carl" & Tag & "Thanks carl@example.com", "erin" & Tag & "Write to erin@example.org"}, File.ReadAllLines(TagLog))
        ' Each account log line holds the request, account, comment, user, listed number, address
        ' and a False flag, separated by tabs.
        Assert.Equal({"Please leave feedback" & vbTab & "alice" & vbTab & "Thanks carl@example.com" & vbTab & "carl" & vbTab & "98908501" & vbTab & "carl@example.com" & vbTab & "False"}, File.ReadAllLines(AppConfig.DataFile("alice.log")))
        Assert.Single(File.ReadAllLines(AppConfig.DataFile("bob.log")))
    End Sub

    <Fact>
    Public Sub TaggedRowIsGreyedUntilRemoveTagsTakesItsTagOut()
        ' A tag log that already holds lines for carl and erin greys their rows as soon as the
        ' search lists them.
        File.WriteAllLines(TagLog, {"carl" & Tag & "Thanks carl@example.com", "erin" & Tag & "Write to erin@example.org"})
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   Assert.Equal({Color.Silver, Color.Silver}, {f.LstAuctions.Items(0).ForeColor, f.LstAuctions.Items(2).ForeColor})
                   Assert.NotEqual(Color.Silver, f.LstAuctions.Items(1).ForeColor)
                   Check(f, "carl")
                   ' Mutual withdrawal for carl removes only his tag line, so the next search
                   ' shows him in the normal colour while erin stays silver.
                   f.CmdMutualWithdrawal.PerformClick()
                   f = SearchTwoAccounts()
                   Assert.NotEqual(Color.Silver, f.LstAuctions.Items(0).ForeColor)
                   Assert.Equal(Color.Silver, f.LstAuctions.Items(2).ForeColor)
               End Sub)
        Assert.Equal({"erin" & Tag & "Write to erin@example.org"}, File.ReadAllLines(TagLog))
    End Sub

    <Fact>
    Public Sub SendEmailOpensOneAddressForTheCheckedRowsThatHoldOne()
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   Check(f, "dana")
                   ' dana has no address, so this click opens nothing. The second click opens one
                   ' line holding both carl's and erin's addresses.
                   f.CmdEmail.PerformClick()
                   Check(f, "carl", "dana", "erin")
                   f.CmdEmail.PerformClick()
               End Sub)
        Assert.Equal({"1243299420carl@example.com1243291443erin@example.org"}, OpenedAddresses(1))
    End Sub

    <Fact>
    Public Sub ViewFeedbackOpensOnePagePerCheckedRow()
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   Check(f, "carl", "dana")
                   f.CmdView.PerformClick()
               End Sub)
        Dim pages = OpenedAddresses(2)
        Assert.Equal(2, pages.Length)
        ' One page opens per checked row, in list order, each naming that row's user as Requested.
        Assert.Matches("^http://feedback\.ebay\.com/ws/eBayISAPI\.dll\?ViewItem&Item=\d+&Requested=carl$", pages(0))
        Assert.EndsWith("&Requested=dana", pages(1))
    End Sub

    <Fact>
    Public Sub ListChecksAllTogglesARowAndSortsByColumn()
        Ui.Run(Sub()
                   Dim f = SearchTwoAccounts()
                   ' With nothing checked, no action writes to the chat log, writes the tag log or
                   ' opens an address.
                   For Each action In {f.CmdPostComments, f.CmdRequestFeedback, f.CmdMutualWithdrawal, f.CmdEmail, f.CmdView}
                       action.PerformClick()
                   Next
                   Assert.Equal(String.Empty, AppResources.ChatLog.Text.Replace("Retrieving Comments For User bob (Page 1)", String.Empty).Trim())
                   f.ChkAll.Checked = True
                   Assert.Equal(3, f.LstAuctions.CheckedItems.Count)
                   ' Selecting a row toggles its check, so selecting the checked row 1 unchecks
                   ' it.
                   f.LstAuctions.Items(1).Selected = True
                   Assert.False(f.LstAuctions.Items(1).Checked)
                   f.ChkAll.Checked = False
                   Assert.Empty(f.LstAuctions.CheckedItems)
                   ' OnColumnClick is protected, so reflection raises the click as a header click
                   ' would.
                   Dim clickColumn = Sub(column As Integer) GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.LstAuctions, {New ColumnClickEventArgs(column)})
                   ' Column 3 holds the comment. Ascending order runs No address, Thanks, Write,
                   ' giving dana, carl, erin, and a second click reverses it.
                   clickColumn(3)
                   Assert.Equal({"dana", "carl", "erin"}, f.LstAuctions.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
                   clickColumn(3)
                   Assert.Equal({"erin", "carl", "dana"}, f.LstAuctions.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
               End Sub)
        Assert.False(File.Exists(TagLog))
        Assert.Empty(OpenedAddresses(0))
    End Sub
End Class

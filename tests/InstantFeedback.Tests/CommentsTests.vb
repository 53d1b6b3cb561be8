''' <summary>
''' Rewrites Comments.xml, starts the program and opens the Comments window from the main toolbar.
''' The tests then check what the list shows, what OK writes back, what Cancel leaves on disk, and
''' how duplicate, empty and last-item edits behave. Each Add or Modify press follows a Ui.WhenInput
''' call with the text to enter.
''' </summary>
Public Class CommentsTests
    ''' <summary>
    ''' Writes the comments file with these comments (text, buying, selling, location) and the
    ''' location names, starts the program and opens the Comments window from the main window.
    ''' </summary>
    Private Function OpenComments(ByVal tags() As String, ParamArray comments()() As Object) As frmComments
        ' Reading the existing file keeps its schema, so rows added by position fill the columns
        ' in order: text, buying, selling, location.
        Dim ds As New DataSet
        ds.ReadXml(AppConfig.DataFile("Comments.xml"))
        ds.Tables("Comments").Clear()
        ds.Tables("Tags").Clear()
        For Each row In comments
            ds.Tables("Comments").Rows.Add(row)
        Next
        For Each tag In tags
            ds.Tables("Tags").Rows.Add(tag)
        Next
        ' Written with its schema and before StartProgram, since AppConfig.Load reads this file
        ' only at start.
        ds.WriteXml(AppConfig.DataFile("Comments.xml"), XmlWriteMode.WriteSchema)
        Ui.StartProgram()
        AppResources.MainForm.tsbComments.PerformClick()
        Return Ui.OpenForm(Of frmComments)()
    End Function

    Private Function ReadBack() As DataTable
        Dim ds As New DataSet
        ds.ReadXml(AppConfig.DataFile("Comments.xml"))
        Return ds.Tables("Comments")
    End Function

    <Fact>
    Public Sub EditedCommentsAreWrittenOnOK()
        Ui.Run(Sub()
                   Dim f = OpenComments({"Top", "Bottom"}, New Object() {"Great buyer", True, True, "(Preserve)"})
                   ' "(Preserve)" always comes first, then the location names in file order.
                   Assert.Equal({"(Preserve)", "Top", "Bottom"}, f.cboLocation.Items.Cast(Of String))
                   Ui.WhenInput("Prompt payment")
                   f.cmdCommentAdd.PerformClick()
                   Ui.WhenInput("Alpha")
                   f.cmdCommentAdd.PerformClick()
                   f.chkBuying.Checked = False
                   f.cboLocation.SelectedItem = "Top"
                   ' Modify takes the unticked Buying box and the "Top" location chosen before it,
                   ' as the checks on the saved row confirm.
                   f.lstComments.SelectedItem = "Alpha"
                   Ui.WhenInput("Alpha and omega")
                   f.cmdCommentModify.PerformClick()
                   f.lstComments.SelectedItem = "Great buyer"
                   f.cmdCommentRemove.PerformClick()
                   ' Captured before OK, which closes the window.
                   Dim shown = f.lstComments.Items.Cast(Of String).ToList()
                   f.cmdOK.PerformClick()

                   Dim saved = ReadBack()
                   ' The list is sorted: "Alpha and omega" comes before "Prompt payment" although
                   ' it was added later.
                   Assert.Equal({"Alpha and omega", "Prompt payment"}, shown)
                   ' The file's row order is not part of the contract, so the saved texts are
                   ' sorted before comparing.
                   Assert.Equal(shown, saved.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Text"))).OrderBy(Function(t) t))
                   Dim renamed = saved.Select("Text = 'Alpha and omega'")(0)
                   Assert.Equal({False, True}, {renamed("Buy Selection"), renamed("Sell Selection")})
                   Assert.Equal("Top", renamed("Location"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateOrEmptyTextAddsOrRenamesNothing()
        Ui.Run(Sub()
                   Dim f = OpenComments({}, New Object() {"Great buyer", True, True, "(Preserve)"}, New Object() {"Fast", False, True, "(Preserve)"})
                   ' Adding an existing text, then an empty one, must leave the list unchanged.
                   ' Renaming "Fast" to the taken "Great buyer" must also leave it unchanged.
                   Ui.WhenInput("Great buyer")
                   f.cmdCommentAdd.PerformClick()
                   Ui.WhenInput(String.Empty)
                   f.cmdCommentAdd.PerformClick()
                   f.lstComments.SelectedItem = "Fast"
                   Ui.WhenInput("Great buyer")
                   f.cmdCommentModify.PerformClick()
                   Assert.Equal({"Fast", "Great buyer"}, f.lstComments.Items.Cast(Of String))
                   ' The in-memory table must also still hold just the two rows.
                   Assert.Equal(2, AppConfig.gdsComments.Tables("Comments").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelWritesBackTheCommentsAsOpened()
        Ui.Run(Sub()
                   Dim f = OpenComments({"Top"}, New Object() {"Great buyer", True, False, "Top"}, New Object() {"Fast", False, True, "(Preserve)"})
                   ' Snapshot taken after the window opened, so it is the state that Cancel must
                   ' restore.
                   Dim atOpen = File.ReadAllText(AppConfig.DataFile("Comments.xml"))
                   Ui.WhenInput("Slow")
                   f.cmdCommentAdd.PerformClick()
                   f.chkSelling.Checked = False
                   f.lstComments.SelectedItem = "Fast"
                   f.cmdCommentRemove.PerformClick()
                   f.cmdCancel.PerformClick()
                   Assert.Equal(atOpen, File.ReadAllText(AppConfig.DataFile("Comments.xml")))
               End Sub)
    End Sub

    <Fact>
    Public Sub RemovingTheLastCommentDisablesEditing()
        Ui.Run(Sub()
                   Dim f = OpenComments({}, New Object() {"Great buyer", True, True, "(Preserve)"})
                   ' With no comment left, editing controls must all be disabled.
                   f.cmdCommentRemove.PerformClick()
                   Assert.Equal(0, f.lstComments.Items.Count)
                   Assert.False(f.cmdCommentRemove.Enabled)
                   Assert.False(f.cmdCommentModify.Enabled)
                   Assert.False(f.groupType.Enabled)
               End Sub)
    End Sub
End Class

''' <summary>
''' Exports the in-memory e-mail rows to a CSV file through the Export dialog opened from the main
''' toolbar. The tests check the header, the quoted rows and the fields written, the count message
''' with its plural, and that OK is enabled only while a field is ticked.
''' </summary>
Public Class ExportTests
    ''' <summary>
    ''' One fixed temp file, deleted before each export so output left by an earlier run cannot pass
    ''' a test.
    ''' </summary>
    Private ReadOnly mCsv As String = Path.Combine(Path.GetTempPath(), "export-test.csv")

    ''' <summary>
    ''' Starts the program with these e-mail rows, opens Export from the main window, leaves ticked
    ''' only the fields named, presses OK, saves to the test's file and returns the message shown.
    ''' </summary>
    Private Function Export(ByVal fields() As String, ParamArray rows()() As Object) As String
        Dim message As String = Nothing
        File.Delete(mCsv)
        Ui.Run(Sub()
                   Ui.StartProgram()
                   For Each row In rows
                       ' Rows go straight into the loaded tMain table after start, in column order
                       ' user, address, item, account; nothing is written to disk.
                       AppConfig.emails.Tables("tMain").Rows.Add(row)
                   Next
                   ' Registered before the toolbar click, since the dialog's ShowDialog blocks
                   ' until it closes.
                   Ui.WhenShown(Of frmExportEmailDatabase)(Sub(f)
                                                               For Each box As CheckBox In f.FieldOptionsGroup.Controls
                                                                   ' Boxes are matched by their caption, so the names
                                                                   ' passed must equal the checkbox texts.
                                                                   box.Checked = fields.Contains(box.Text)
                                                               Next
                                                               ' The save target and message capture are set before
                                                               ' OK, which asks for the file and then reports the
                                                               ' count.
                                                               Ui.WhenSaveAs(mCsv)
                                                               Ui.WhenMessage(Sub(text) message = text)
                                                               f.CmdOk.PerformClick()
                                                           End Sub)
                   AppResources.MainForm.tsbExport.PerformClick()
               End Sub)
        Return message
    End Function

    <Fact>
    Public Sub WritesHeaderAndQuotedRowsOfAllFields()
        Dim message = Export({"User ID", "Email Address", "Item Number", "Sellers Account"},
                             New Object() {"bob", "bob@example.com", "1001", "shop1"},
                             New Object() {"amy", "amy@example.com", "1002", "shop2"})
        ' Header names and values each keep the dialog's fixed field order, not the order given.
        ' The next test passes "Sellers Account" first yet gets EMailAddress before EbayAccount.
        Assert.Equal({"UNumber,EMailAddress,ItemID,EbayAccount",
                      """bob"",""bob@example.com"",""1001"",""shop1""",
                      """amy"",""amy@example.com"",""1002"",""shop2"""}, File.ReadAllLines(mCsv))
        Assert.Equal("2 emails found and exported.", message)
    End Sub

    <Fact>
    Public Sub WritesOnlyTheTickedFieldsAndTellsOneEmail()
        Dim message = Export({"Sellers Account", "Email Address"}, New Object() {"bob", "bob@example.com", "1001", "shop1"})
        Assert.Equal({"EMailAddress,EbayAccount", """bob@example.com"",""shop1"""}, File.ReadAllLines(mCsv))
        ' A count of 1 drops the plural: "1 email", against "2 emails" above.
        Assert.Equal("1 email found and exported.", message)
    End Sub

    <Fact>
    Public Sub OKIsDisabledWhileNoFieldIsTicked()
        Dim enabled As New List(Of Boolean)
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Ui.WhenShown(Of frmExportEmailDatabase)(Sub(f)
                                                               For Each box As CheckBox In f.FieldOptionsGroup.Controls
                                                                   box.Checked = False
                                                               Next
                                                               ' Read right after unticking every box, then again
                                                               ' after ticking one: False, then True.
                                                               enabled.Add(f.CmdOk.Enabled)
                                                               f.ChkItemNumber.Checked = True
                                                               enabled.Add(f.CmdOk.Enabled)
                                                               ' Cancel closes the dialog so the toolbar click, and
                                                               ' Ui.Run, can return.
                                                               f.CmdCancel.PerformClick()
                                                           End Sub)
                   AppResources.MainForm.tsbExport.PerformClick()
               End Sub)
        Assert.Equal({False, True}, enabled)
    End Sub
End Class

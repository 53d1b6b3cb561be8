''' <summary>
''' Exports chosen columns of the "tMain" table in AppConfig.emails to a CSV file. Four check boxes
''' decide which columns go out, always in the order UNumber, EMailAddress, ItemID, EbayAccount, for
''' both the header row and each data row. Every check box change calls EnableOKButton, so OK is
''' only enabled while at least one column is ticked. OK hides the form, asks for a path, writes the
''' header and one line per row, then reports how many rows were written.
''' </summary>
Public Class frmExportEmailDatabase

    Private Sub frmExportEmailDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Icon = AppResources.MainForm.Icon

    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Builds a comma-joined line. An empty accumulator returns the text alone, so no leading comma
    ''' appears: "" plus "UNumber" gives "UNumber", then adding "ItemID" gives "UNumber,ItemID".
    ''' </summary>
    Private Function AddOnToFile(ByVal OnFile As String, ByVal textToAdd As String) As String
        If OnFile = String.Empty Then
            AddOnToFile = textToAdd
        Else
            AddOnToFile = OnFile & "," & textToAdd
        End If
    End Function

    Private Sub CmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOk.Click
        Dim sfd As New SaveFileDialog
        Me.Hide()
        sfd.Filter = "*.csv Files|*.csv"
        sfd.InitialDirectory = AppDomain.CurrentDomain.BaseDirectory
        sfd.ShowDialog()

        ' A cancelled dialog leaves FileName empty, so nothing is written.
        If sfd.FileName <> String.Empty Then
            ' FileMode.Create replaces any existing file at that path.
            Dim fs As New IO.FileStream(sfd.FileName, IO.FileMode.Create, IO.FileAccess.Write)
            Dim sw As New IO.StreamWriter(fs)
            Dim q As Integer
            ' stLine starts as Nothing, which AddOnToFile treats as empty because VB string
            ' equality treats Nothing and String.Empty as equal.
            Dim stLine As String
            If chkUserID.Checked = True Then
                stLine = AddOnToFile(stLine, "UNumber")
            End If
            If ChkEmailAddress.Checked = True Then
                stLine = AddOnToFile(stLine, "EMailAddress")
            End If
            If ChkItemNumber.Checked = True Then
                stLine = AddOnToFile(stLine, "ItemID")
            End If
            If ChkSellersAccount.Checked = True Then
                stLine = AddOnToFile(stLine, "EbayAccount")
            End If
            ' The header names match the column names read below and use the same check-box order,
            ' so each header sits above its data.
            sw.WriteLine(stLine)
            For q = 0 To AppConfig.emails.Tables("tMain").Rows.Count - 1
                stLine = String.Empty
                If chkUserID.Checked = True Then
                    ' Each value is wrapped in double quotes so that commas inside it stay in one
                    ' CSV field.
                    stLine = AddOnToFile(stLine, """"c & AppConfig.emails.Tables("tMain").Rows(q).Item("UNumber") & """"c)
                End If
                If ChkEmailAddress.Checked = True Then
                    stLine = AddOnToFile(stLine, """"c & AppConfig.emails.Tables("tMain").Rows(q).Item("EMailAddress") & """"c)
                End If
                If ChkItemNumber.Checked = True Then
                    stLine = AddOnToFile(stLine, """"c & AppConfig.emails.Tables("tMain").Rows(q).Item("ItemID") & """"c)
                End If
                If ChkSellersAccount.Checked = True Then
                    stLine = AddOnToFile(stLine, """"c & AppConfig.emails.Tables("tMain").Rows(q).Item("EbayAccount") & """"c)
                End If
                sw.WriteLine(stLine)
            Next q
            ' Closing the writer flushes its buffered text before the underlying stream closes.
            sw.Close()
            fs.Close()
            ' The reported count is the table's full row count, whichever columns were chosen.
            MsgBox(AppConfig.emails.Tables("tMain").Rows.Count & " email" & Utilities.GetPlurals(AppConfig.emails.Tables("tMain").Rows.Count) & " found and exported.", MsgBoxStyle.OkOnly, "Export Email Database")
        End If
    End Sub

    Private Sub chkUserID_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserID.CheckedChanged
        EnableOKButton()
    End Sub

    Private Sub ChkEmailAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkEmailAddress.CheckedChanged
        EnableOKButton()
    End Sub

    Private Sub ChkSellersAccount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSellersAccount.CheckedChanged
        EnableOKButton()
    End Sub

    Private Sub ChkItemNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkItemNumber.CheckedChanged
        EnableOKButton()
    End Sub

    ''' <summary>
    ''' Called from every CheckedChanged handler, so OK reflects the current ticks after each
    ''' change.
    ''' </summary>
    Private Sub EnableOKButton()
        If chkUserID.Checked = False AndAlso ChkEmailAddress.Checked = False AndAlso ChkItemNumber.Checked = False AndAlso ChkSellersAccount.Checked = False Then
            CmdOk.Enabled = False
        Else
            CmdOk.Enabled = True
        End If
    End Sub

End Class

''' <summary>
''' Dialog for editing the shared comment list in gdsComments, where each row's Text is both what
''' the list box shows and the key every handler uses to find the row. Load fills the list and the
''' location combo, loads the first comment's settings into the controls, then snapshots the table.
''' The Buying and Selling check boxes and the location combo write straight into the selected
''' comment's row whenever they change, and Add, Modify and Remove edit rows and list entries
''' together. OK writes the edited table with WriteComments; Cancel first puts the snapshot back
''' into gdsComments and writes that.
''' </summary>
Public Class frmComments
    ''' <summary>
    ''' While True, list selection changes do not reload the controls through SetType. It starts
    ''' True so the first selection made during Load is ignored, and it is raised around RemoveAt so
    ''' the selection shift caused by removing an item does not trigger a reload.
    ''' </summary>
    Private mblnTypeNoUpdate As Boolean = True
    ''' <summary>
    ''' Copy of gdsComments taken at the end of Load and restored by Cancel.
    ''' </summary>
    Private mdsComments As DataSet

    Private Sub frmComments_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = AppResources.MainForm.Icon

        FillComments()

        ' From here on, each list selection change reloads the controls through SetType.
        mblnTypeNoUpdate = False

        SetType()
        ' The snapshot comes after SetType, so anything SetType writes back through the change
        ' handlers, such as a location reset to (Preserve), is part of what Cancel restores.
        mdsComments = gdsComments.Copy()
    End Sub

    Private Sub FillComments()
        Dim i As Integer

        ' List items follow the table's row order. Selecting the first one here does not call
        ' SetType during Load, because the suppress flag is still True.
        lstComments.Items.Clear()
        If gdsComments.Tables("Comments").Rows.Count > 0 Then
            For i = 0 To gdsComments.Tables("Comments").Rows.Count - 1
                lstComments.Items.Add(gdsComments.Tables("Comments").Rows(i).Item("Text"))
            Next
            lstComments.SelectedIndex = 0
        Else
            ' With no comments there is nothing to remove or modify.
            cmdCommentRemove.Enabled = False
            cmdCommentModify.Enabled = False
        End If
        ' (Preserve) always sits at index 0, which SetType falls back to. The tags follow in array
        ' order, and UBound gives the last index, so every element is added.
        cboLocation.Items.Clear()
        cboLocation.Items.Add("(Preserve)")
        For i = 0 To UBound(gavarTags)
            cboLocation.Items.Add(gavarTags(i))
        Next i
    End Sub

    Private Sub cmdCommentRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommentRemove.Click
        Dim lngRow As Integer
        Dim lngRowSelIndex As Integer

        If lstComments.SelectedIndex <> -1 Then
            lngRowSelIndex = lstComments.SelectedIndex
            ' Rows are found by their text, with -1 meaning no match.
            lngRow = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
            If lngRow <> -1 Then
                gdsComments.Tables("Comments").Rows(lngRow).Delete()
                mblnTypeNoUpdate = True
                lstComments.Items.RemoveAt(lstComments.SelectedIndex)
                mblnTypeNoUpdate = False
                ' Keeps the selection near the removed item: removing index 3 selects index 2, and
                ' removing index 0 selects the new first item. That selection change then loads
                ' its settings through SetType.
                If gdsComments.Tables("Comments").Rows.Count > 0 Then
                    If lngRowSelIndex <> 0 Then
                        lstComments.SelectedIndex = lngRowSelIndex - 1
                    Else
                        lstComments.SelectedIndex = 0
                    End If
                    Exit Sub
                Else
                    ' With the list empty, the settings groups are disabled too, since there is no
                    ' comment for them to edit.
                    cmdCommentRemove.Enabled = False
                    cmdCommentModify.Enabled = False
                    groupType.Enabled = False
                    GroupLocation.Enabled = False
                End If
            End If
        Else
            ' Beeps when nothing is selected.
            Beep()
        End If
    End Sub

    Private Sub cmdCommentAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommentAdd.Click
        Dim frmInput As New cInputBox
        Dim strText As String
        Dim lngRow As Integer
        Dim srtTempRow As DataRow

        Call frmInput.Display("Add...", "Add Comment:", String.Empty)
        ' Comments are limited to 80 characters, and an empty Results is treated as a cancelled
        ' dialog.
        frmInput.txtInput.MaxLength = 80
        frmInput.ShowDialog()

        strText = frmInput.Results
        If strText <> String.Empty Then
            ' Text is the lookup key, so a duplicate is refused with a beep.
            If GetCommentRowIndex("Comments", "Text", strText) > -1 Then
                Beep()
            Else
                srtTempRow = gdsComments.Tables("Comments").NewRow
                srtTempRow("Text") = strText
                ' New comments apply to both buying and selling and keep the (Preserve) location.
                srtTempRow("Buy Selection") = True
                srtTempRow("Sell Selection") = True
                srtTempRow("Location") = "(Preserve)"
                gdsComments.Tables("Comments").Rows.Add(srtTempRow)
                lstComments.Items.Add(strText)
                ' The new item's position is found by its text rather than assumed, and selecting
                ' it fires SetType to show the defaults.
                For lngRow = 0 To lstComments.Items.Count - 1
                    If lstComments.Items(lngRow) = strText Then
                        lstComments.SelectedIndex = lngRow
                        Exit For
                    End If
                Next
                ' Re-enables the controls that Remove disables when the list becomes empty.
                cmdCommentModify.Enabled = True
                cmdCommentRemove.Enabled = True
                groupType.Enabled = True
                GroupLocation.Enabled = True
            End If
        End If
    End Sub

    Private Sub cmdCommentModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommentModify.Click
        Dim lngRow As Integer
        Dim strComment As String
        Dim strInput As String
        Dim blnBuySel As Boolean, blnSellSel As Boolean
        Dim strLocation As String
        Dim lngRowAdd As Integer
        Dim srtTempRow As DataRow

        If lstComments.SelectedIndex <> -1 Then
            lngRow = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
            If lngRow <> -1 Then
                strComment = gdsComments.Tables("Comments").Rows(lngRow).Item("Text")
                ' The old settings are kept so the renamed comment's new row carries them over.
                blnBuySel = gdsComments.Tables("Comments").Rows(lngRow).Item("Buy Selection")
                blnSellSel = gdsComments.Tables("Comments").Rows(lngRow).Item("Sell Selection")
                strLocation = gdsComments.Tables("Comments").Rows(lngRow).Item("Location")
                Dim frmInput As New cInputBox
                Call frmInput.Display("Modify...", "Modifiy Comment:", strComment)
                frmInput.txtInput.MaxLength = 80
                frmInput.ShowDialog()
                strInput = frmInput.Results

                If strInput <> String.Empty Then
                    ' Texts are the lookup key, so another comment's text is refused, as in Add.
                    If strInput <> strComment And GetCommentRowIndex("Comments", "Text", strInput) > -1 Then
                        Beep()
                    ElseIf strInput <> strComment Then
                        lngRow = GetCommentRowIndex("Comments", "Text", strComment)
                        If lngRow > -1 Then
                            gdsComments.Tables("Comments").Rows(lngRow).Delete()
                        End If
                        mblnTypeNoUpdate = True
                        lstComments.Items.RemoveAt(lstComments.SelectedIndex)
                        mblnTypeNoUpdate = False
                        srtTempRow = gdsComments.Tables("Comments").NewRow
                        srtTempRow("Text") = strInput
                        srtTempRow("Sell Selection") = blnSellSel
                        srtTempRow("Buy Selection") = blnBuySel
                        srtTempRow("Location") = strLocation
                        gdsComments.Tables("Comments").Rows.Add(srtTempRow)
                        lstComments.Items.Add(strInput)

                        ' Reselecting by text lets SetType reload the carried-over settings.
                        For lngRowAdd = 0 To lstComments.Items.Count - 1
                            If lstComments.Items(lngRowAdd) = strInput Then
                                lstComments.SelectedIndex = lngRowAdd
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
        Else
            Beep()
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Edits were already applied to gdsComments as they were made, so OK only has to write
        ' them.
        WriteComments()
        Me.Close()
    End Sub

    Private Sub lstComments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstComments.SelectedIndexChanged
        If mblnTypeNoUpdate = False Then
            SetType()
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected comment's flags and location into the controls. Setting them raises their
    ''' change handlers, which write the values back into the same row, so a location not found in
    ''' the combo that changes its index to 0 is rewritten as (Preserve).
    ''' </summary>
    Private Sub SetType()
        Dim lngRow As Integer, lngRow2 As Integer
        Dim blnFound As Boolean

        lngRow = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
        If lngRow <> -1 Then
            chkBuying.Checked = gdsComments.Tables("Comments").Rows(lngRow).Item("Buy Selection")
            chkSelling.Checked = gdsComments.Tables("Comments").Rows(lngRow).Item("Sell Selection")

            For lngRow2 = 0 To cboLocation.Items.Count - 1
                If cboLocation.Items(lngRow2) = gdsComments.Tables("Comments").Rows(lngRow).Item("Location") Then
                    cboLocation.SelectedIndex = lngRow2
                    blnFound = True
                    Exit For
                End If
            Next
            If blnFound = False Then
                cboLocation.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        Dim lngRowIndex As Integer

        ' Stores the chosen location on the selected comment; this is reached both from the user
        ' and from SetType.
        lngRowIndex = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
        If lngRowIndex <> -1 Then
            gdsComments.Tables("Comments").Rows(lngRowIndex).Item("Location") = cboLocation.SelectedItem
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The snapshot from Load replaces the edited table before it is written, discarding the
        ' changes made in the dialog.
        gdsComments = mdsComments
        WriteComments()
        Me.Close()
    End Sub

    Private Sub chkBuying_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBuying.CheckedChanged
        Dim lngRow As Integer

        ' The check box state goes straight into the selected comment's row.
        lngRow = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
        If lngRow <> -1 Then
            gdsComments.Tables("Comments").Rows(lngRow).Item("Buy Selection") = chkBuying.Checked
        End If

    End Sub

    Private Sub chkSelling_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelling.CheckedChanged
        Dim lngRow As Integer

        ' The check box state goes straight into the selected comment's row.
        lngRow = GetCommentRowIndex("Comments", "Text", lstComments.SelectedItem)
        If lngRow <> -1 Then
            gdsComments.Tables("Comments").Rows(lngRow).Item("Sell Selection") = chkSelling.Checked
        End If
    End Sub

End Class

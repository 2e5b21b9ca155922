' Holds the shared state and routines of the materials list: one DataSet of materials, the list
' form that shows it, and a single edit form reused for both adding and editing. Editing starts by
' loading the Prop variables into the edit form's boxes. RefreshDisplay then checks the typed name
' and alphabetic name against the table and sets the form's buttons and MatListUpdate_Type. The
' Yes click copies the boxes back into the Prop variables and into a new or existing row, then
' moves the list selection so the bound controls pick up the row. Import merges rows from a second
' DataSet by reactant name, and OverWrite carries the overwrite answer from row to row.
Imports FENNODEX201

Module GlobalModule

#Region "Global Variables"
    ''' <summary>
    ''' Holds the materials rows. RefreshDisplay, the import and FillRows work on Tables(0), while
    ''' adding, editing and binding name the "Materials List" table.
    ''' </summary>
    Public MatListDataSet As DataSet
    ''' <summary>
    ''' Bound to the list in place of the whole table when MatListFiltered is True, as
    ''' ConnectMatList chooses.
    ''' </summary>
    Public FilteredMatListDataView As DataView
    Public MatListFiltered As Boolean
    Public IsCopyValuesToTemp_Pres_BPChkBoxVisible As Boolean
    Public IsCopyValuesToTempPressBP_CheckedProp As Boolean

#Region "Frequently Created Objects"
    Public GlobalMatListForm As MatListForm
    Public MatListFormDialogResultGlobal As DialogResult
    Public MatListBindingManagerBase As BindingManagerBase

    ''' <summary>
    ''' Created when the module is first used and shared by every caller. HandleQuotes from the
    ''' search routines processes each name before it is quoted inside a filter expression.
    ''' </summary>
    Public FENNODEXRoutines As FENNODEX201.FENNODEX201 = New FENNODEX201.FENNODEX201
    Public FENNODEXStringRoutines As FENNODEX201.StringRoutinesClass = New FENNODEX201.StringRoutinesClass
    Public FENNODEXSearchRoutines As FENNODEX201.SearchRoutinesClass = New FENNODEX201.SearchRoutinesClass
#End Region

#Region "AddToMatListForm variables"
    ''' <summary>
    ''' Set while the edit form loads. The next RefreshDisplay call clears it, and when adding it
    ''' either takes the name from GlobalReaProMatListData or returns at once.
    ''' </summary>
    Public AddToMatListFormLoading As Boolean


    Public AlphaReaProName As String

    ''' <summary>
    ''' The Prop variables carry one material's values between the list, the edit form and the row.
    ''' MatList_cmdEditClick reads them into the boxes, and UpdatePropVariables writes them back.
    ''' </summary>
    Public ReaProNameProp As String
    ''' <summary>
    ''' Compared with ReaProNameProp in UpdateMatListData and Move_N_P_MatListSelection. Equal
    ''' trimmed names mean the selected row is edited in place; different names mean a rename, with
    ''' the row found by AlphaNameExistingRecord.
    ''' </summary>
    Public OldReaProNameProp As String
    Public EmpFormulaRTFProp As String
    Public DensityProp As String
    ''' <summary>
    ''' 0, 1 or 2 for the density, concentration or weight-percent option, in the mapping that
    ''' MatList_cmdEditClick reads and UpdatePropVariables writes.
    ''' </summary>
    Public DensConcWtProp As Integer
    Public DensOfSolProp As String
    Public CurrentReaProNumberProp As Integer
    Public TotalNoOfReaProProp As Integer
    ''' <summary>
    ''' True when the molecular weight was typed in rather than taken from the formula. Such weights
    ''' are stored negated in the row.
    ''' </summary>
    Public ManualMWProp As Boolean

    ''' <summary>
    ''' Zero means "no value" for MoleWtProp, MPProp, BPProp and PressProp. A blank box is read as
    ''' 0, and 0 is shown as a blank box, so a value of exactly 0 comes back blank.
    ''' </summary>
    Public MoleWtProp As Single
    Public MPProp As Single
    Public BPProp As Single
    Public PressProp As Single
    Public MiscInfoProp As String

    ''' <summary>
    ''' Key and alphabetic name of the first row whose reactant name matched in RefreshDisplay. The
    ''' rename path of UpdateMatListData finds its row by this alphabetic name.
    ''' </summary>
    Public PrimaryKeyValue As Long
    Public AlphaNameExistingRecord As String
    Public AddToMatListFormLoad As Boolean

    Public AddToMatListCancel As Boolean

    ''' <summary>
    ''' With AddMaterial, RefreshDisplay returns early on the loading call unless AddToMatListGlobal
    ''' supplies a name. With EditMaterial, the Replace choice can be offered for a new name.
    ''' </summary>
    Public NewFormType As AddToMatListFormType
    ''' <summary>
    ''' RefreshDisplay sets this to EditMaterial when the name is unchanged or already on the list,
    ''' and to AddMaterial otherwise. UpdateMatListData creates a new row only for AddMaterial.
    ''' </summary>
    Public MatListUpdate_Type As MatListUpdateType
    Public ReaProNameChangedTo As String
    Public ReaProNameExists As Boolean
    Public ReactantNameChanged As Boolean
    Public AlphaReaNameChanged As Boolean

    ''' <summary>
    ''' The two halves of the update question, with the material name placed between them.
    ''' </summary>
    Public Const EditMaterialString1 As String = "The Material """
    Public Const EditMaterialString2 As String = """ is on the Materials List. Do you want to update with the current data?"

    Public IsAddToReactant_ProductLabel_TextBox_ButtonsVisible As Boolean = True

    ''' <summary>
    ''' One instance parses every formula passed to UpdateEmpFormulaBox.
    ''' </summary>
    Private MolControl As MolWtCtrl.MolWtCtrl = New MolWtCtrl.MolWtCtrl

    Public CalcacoPropertiesSet As Boolean = False
    Public MatListDataChanged As Boolean
    Public AddToMatListGlobal As Boolean
    Public GlobalReaProMatListData As MaterialsListClass.ReaProMatListStructure
    Public IsViewListAllButtonVisible As Boolean = True
    Public ImportDBName As String
    Public ImportDBNInitialDirectory As String
    Public ImportMatListDataset As DataSet
    Public EditButtonClicked As Boolean
    ''' <summary>
    ''' Created once with the module and shown again for each add and edit. Its boxes keep their
    ''' text between uses until ClearPropertyValues or MatList_cmdEditClick sets them.
    ''' </summary>
    Public EditForm As AddToMatListForm = New AddToMatListForm
    Public TextBoxLeave As Boolean
    Public Move_OK_ButtonDown As Boolean = False
    ''' <summary>
    ''' Yes and No answer for one row only. Always and Never also answer for every later match, so
    ''' the overwrite question is not shown again during that import.
    ''' </summary>
    Public OverWrite As OverWriteType
#End Region

#End Region

#Region "Enums"
    Enum AddToMatListFormType

        AddMaterial     'Add a material to the Materials List
        EditMaterial    'Edit the Material's properties
    End Enum

    Enum MatListUpdateType 'Change, After clicking "Yes" Button

        AddMaterial       'Add a material to the Materials List
        EditMaterial      'Edit the Material's properties, but do not change the name
        ReplaceMaterial   'Replace an existing material with the added material

    End Enum

    Enum OverWriteType
        Yes
        Always
        No
        Never
    End Enum

#End Region

#Region "Subs and Functions"
    ''' <summary>
    ''' Re-checks the edit form against the table after a change and decides what Yes will do. The
    ''' reactant name is looked up first, then the alphabetic name. A typed alphabetic name clashes
    ''' only if some row has it and it differs from the alphabetic name of the record found by the
    ''' reactant-name lookup. For example, editing a record whose alphabetic name is "Acetone" and
    ''' leaving "Acetone" in the box finds one row, which is its own, so there is no clash. Typing a
    ''' name that another row already has disables Yes and shows the rename label.
    ''' </summary>
    Public Sub RefreshDisplay()

        If AddToMatListFormLoading Then
            AddToMatListFormLoading = False

            If NewFormType = AddToMatListFormType.AddMaterial Then
                If AddToMatListGlobal Then

                    ' When adding from outside the form, the name to check comes from
                    ' GlobalReaProMatListData rather than from the name box.
                    ReaProNameChangedTo = GlobalReaProMatListData.Name
                Else
                    ReaProNameChangedTo = ""
                    Exit Sub
                End If
            End If
        End If


        Dim AlphaMsg As String
        Dim IsAlphaNameBeingChanged As Boolean
        Dim dv = New DataView(MatListDataSet.Tables(0))
        Dim Filter As String
        Dim RowCount As Long

        ' Exact match on the whole reactant name held in ReaProNameChangedTo. The same dv view is
        ' filtered again below for the alphabetic name.
        Filter = FENNODEXSearchRoutines.HandleQuotes(ReaProNameChangedTo)
        Filter = "[Reactant Name] = '" & Filter & "'"
        dv.RowFilter = Filter
        RowCount = dv.Count
        If RowCount = 0 Then
            ReaProNameExists = False
            ' A new material has no record of its own, so an earlier lookup's alphabetic name must
            ' not pass the clash check below.
            If NewFormType = AddToMatListFormType.AddMaterial Then AlphaNameExistingRecord = Nothing
        Else
            ReaProNameExists = True


            ' Only the first match is used. When editing, PrimaryKeyValue and AlphaNameExistingRecord
            ' keep these values until a later lookup finds a match.
            PrimaryKeyValue = dv.Item(0).Item("PrimaryKey")
            AlphaNameExistingRecord = dv.Item(0).Item("Alpha Reactant Name")

        End If

        Dim AlphaName As String
        'Alpha Name change and verification
        'Note Filter and RowCount still apply to existing records in the Materials List
        AlphaName = EditForm.txtAlphaName.Text
        ' From here on, dv and RowCount refer to rows whose alphabetic name equals the text in the
        ' alphabetic name box.
        Filter = FENNODEXSearchRoutines.HandleQuotes(AlphaName)

        Filter = "[Alpha Reactant Name] = '" & Filter & "'"
        dv.RowFilter = Filter
        'RowCount is a Long type variable
        RowCount = dv.Count




        If AlphaName IsNot Nothing Then

            ' A found row counts as a clash unless its alphabetic name is the one recorded for the
            ' material found above, so a record never clashes with itself.
            If Not (RowCount = 0) And Not (AlphaNameExistingRecord = AlphaName.Trim()) Then

                AlphaMsg = "The Alphabetic Name " & EditForm.txtAlphaName.Text & " exists. Use a different Alphabetic Name."
                MessageBox.Show(AlphaMsg, "Galridex Materials List", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                IsAlphaNameBeingChanged = True
                EditForm.lblAlphaNameRename.Visible = True
            Else
                IsAlphaNameBeingChanged = False
                EditForm.lblAlphaNameRename.Visible = False
            End If
        End If

        With EditForm

            'If IsAlphaNameBeingChanged Or txtReacProName = "" then disable "Yes" button.
            'otherwise, enable the "Yes" button
            If IsAlphaNameBeingChanged Or (.txtAlphaName.Text.Trim = "") Or (.txtReaProName.Text.Trim = "") Then
                .cmdYes.Enabled = False
            Else
                .cmdYes.Enabled = True
            End If
            .cmdNo.Enabled = True
            ' TextBoxLeave, set by a caller, leaves the refresh button as it is for this one call.
            ' Every other call disables it.
            If TextBoxLeave Then
                TextBoxLeave = False
            Else
                .cmdRefreshDisplay.Enabled = False
            End If

            If (.txtAlphaName.Text.Trim = "") Or (.txtReaProName.Text.Trim = "") Then
                .lblYesQuestion.Text = ""
                .lblReplace.Visible = False
                .cmdReplace.Visible = False
                .cmdYes.Text = "&Yes"
                .cmdNo.Enabled = True
            Else
                ' An unchanged name, or a name already on the list, means an existing row is
                ' updated. A new name means a row is added, and when editing, Replace also offers
                ' to rename the edited row. For example, editing "Benzene" and typing "Toluene",
                ' which is not in the table, shows Add together with "Change the name of "Benzene"
                ' to "Toluene"?".
                If (Trim(ReaProNameChangedTo) = Trim(ReaProNameProp)) Or (ReaProNameExists) Then
                    If IsAlphaNameBeingChanged Then
                        .lblYesQuestion.Text = ""
                    Else
                        .lblYesQuestion.Text = EditMaterialString1 & ReaProNameChangedTo & _
                        EditMaterialString2
                    End If

                    .lblReplace.Visible = False
                    .cmdReplace.Visible = False
                    .cmdYes.Text = "&Yes"
                    MatListUpdate_Type = MatListUpdateType.EditMaterial
                Else
                    .cmdYes.Text = "&Add"
                    If NewFormType = AddToMatListFormType.EditMaterial Then
                        .lblReplace.Visible = True
                        .cmdReplace.Visible = True
                        .cmdReplace.Enabled = True


                        .lblReplace.Text = "Change the name of """ & ReaProNameProp & """ to """ & ReaProNameChangedTo & """?"

                    End If
                    .lblYesQuestion.Text = "Add """ & ReaProNameChangedTo & """ as a new material."
                    MatListUpdate_Type = MatListUpdateType.AddMaterial
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Loads the Prop variables into the shared edit form and shows it modally. The argument picks
    ''' the density option; a value outside 0 to 2 leaves the options as they were from the last
    ''' use.
    ''' </summary>
    Public Sub MatList_cmdEditClick(ByVal DensConcWtFormProp As Integer)

        With EditForm

            AddToMatListFormLoad = True

            .txtReaProName.Text = ReaProNameProp
            .Text = "Edit Material"

            .lblYesQuestion.Text = EditMaterialString1 & ReaProNameProp & EditMaterialString2

            .txtAlphaName.Text = AlphaReaProName
            .stbMoleFormula.RTF = EmpFormulaRTFProp
            ' Abs undoes the negation that UpdateMatListData applies to typed-in weights. For
            ' example, a stored -58.44 shows as 58.44.
            If Val(MoleWtProp) = 0 Then
                .txtMoleWt.Text = ""
            Else
                .txtMoleWt.Text = CStr(Math.Abs(MoleWtProp))
            End If
            ' In VB an empty string compares equal to Nothing, and Val gives 0 for text that does
            ' not start with a number. So empty, zero and non-numeric densities all show as a
            ' blank box.
            If DensityProp = Nothing Or Val(DensityProp) = 0 Then
                .txtDensConcWt.Text = ""
            Else
                .txtDensConcWt.Text = DensityProp
            End If
            If MPProp = 0 Then
                .txtMP.Text = ""
            Else
                .txtMP.Text = MPProp.ToString

            End If
            If BPProp = 0 Then
                .txtBP.Text = ""

            Else
                .txtBP.Text = BPProp.ToString


            End If
            If PressProp = 0 Then
                .txtPress.Text = ""

            Else
                .txtPress.Text = PressProp.ToString

            End If
            If DensOfSolProp = Nothing Or Val(DensOfSolProp) = 0 Then
                .txtDensOfSol.Text = ""

            Else
                .txtDensOfSol.Text = DensOfSolProp
            End If
            .txtMiscInfo.Text = MiscInfoProp


            Select Case DensConcWtFormProp
                Case 0
                    .optDensity.Checked = True
                Case 1
                    .optConcentration.Checked = True
                Case 2
                    .optWtPer.Checked = True
            End Select

            If ManualMWProp = True Then
                .optManualMW.Checked = True
            Else
                .optUseMF.Checked = True
            End If

            EditForm.ShowDialog()
        End With


    End Sub

    ''' <summary>
    ''' Order matters here. The Prop variables are refreshed from the boxes first, so
    ''' UpdateMatListData compares OldReaProNameProp with the newly typed name when choosing between
    ''' an in-place edit and a rename.
    ''' </summary>
    Public Sub AddToMatList_cmdYesClick()
        UpdatePropVariables()

        UpdateMatListData()
        AddToMatListGlobal = False

    End Sub
    ''' <summary>
    ''' Copies the edit form's boxes into the Prop variables: blank numbers become 0 and blank
    ''' strings become empty. CSng throws on text that is not a number, and any variables assigned
    ''' before that point keep their new values.
    ''' </summary>
    Public Sub UpdatePropVariables()

        With EditForm
            ReaProNameProp = .txtReaProName.Text
            AlphaReaProName = .txtAlphaName.Text
            EmpFormulaRTFProp = .stbMoleFormula.RTF
            If .txtMoleWt.Text.Trim = "" Then
                MoleWtProp = 0.0
            Else
                MoleWtProp = CSng(.txtMoleWt.Text)
            End If
            If Trim(.txtDensConcWt.Text) = "" Then
                DensityProp = String.Empty
            Else
                DensityProp = .txtDensConcWt.Text


            End If

            If Trim(.txtMP.Text) = "" Then
                MPProp = 0.0
            Else
                MPProp = CSng(.txtMP.Text)
            End If
            If Trim(.txtBP.Text) = "" Then
                BPProp = 0.0
            Else
                BPProp = CSng(.txtBP.Text)
            End If
            If Trim(.txtPress.Text) = "" Then
                PressProp = 0.0
            Else
                PressProp = CSng(.txtPress.Text)
            End If

            If Trim(.txtDensOfSol.Text) = "" Then
                DensOfSolProp = String.Empty
            Else
                DensOfSolProp = .txtDensOfSol.Text
            End If

            If Trim(.txtMiscInfo.Text) = "" Then
                MiscInfoProp = String.Empty
            Else

                MiscInfoProp = .txtMiscInfo.Text
            End If

            ' The same 0/1/2 mapping that MatList_cmdEditClick reads. If neither of the first two
            ' options is checked, the value is 2.
            If .optDensity.Checked = True Then
                DensConcWtProp = 0
            ElseIf .optConcentration.Checked = True Then
                DensConcWtProp = 1
            Else
                DensConcWtProp = 2
            End If

            If .optManualMW.Checked = True Then
                ManualMWProp = True
            Else
                ManualMWProp = False
            End If


        End With

    End Sub

    ''' <summary>
    ''' Writes the edit form's boxes into a row: a new last row for AddMaterial, otherwise the
    ''' existing row. Blank boxes become DBNull. NewRowIndex is then handed to
    ''' Move_N_P_MatListSelection.
    ''' </summary>
    Public Sub UpdateMatListData()


        Dim NewRowIndex As Integer
        Dim drEdit As DataRow

        If MatListFiltered Then
        Else
        End If
        ' GlobalMatListForm must already be set, because its BindingContext holds the table's
        ' current position.
        Dim MatListViewForm As MatListForm = GlobalMatListForm
        If MatListUpdate_Type = MatListUpdateType.AddMaterial Then

            ' Commits any pending edit on the current row before the new row is started.
            MatListViewForm.BindingContext(MatListDataSet, "Materials List").EndCurrentEdit()

            MatListViewForm.BindingContext(MatListDataSet, "Materials List").AddNew()
            ' The added row joins the table's Rows only when its edit ends.
            MatListViewForm.BindingContext(MatListDataSet, "Materials List").EndCurrentEdit()
            ' The new row is last, so its index is Count - 1. Rows read from the file keep the keys
            ' that the database gave them (from 1, with gaps after deletes), so the new row's
            ' PrimaryKey is one more than the largest key in the table, deleted rows included.
            NewRowIndex = MatListViewForm.BindingContext(MatListDataSet, "Materials List").Count - 1
            MatListViewForm.BindingContext(MatListDataSet, "Materials List").Position = NewRowIndex

            'Set the primary key value
            drEdit = CType(MatListViewForm.BindingContext(MatListDataSet, "Materials List").Current, DataRowView).Row
            ' For example, keys 1, 2 and 7, with 7 deleted, give the new row 8.
            drEdit.Item("PrimaryKey") = Val(New DataView(MatListDataSet.Tables("Materials List"), "", "PrimaryKey DESC", DataViewRowState.CurrentRows Or DataViewRowState.Deleted).Item(0)("PrimaryKey").ToString) + 1
        Else
            ' A list index is not a table row index once rows are deleted or the list is filtered,
            ' so the row is taken from the selected item or, for a rename, found in the table by
            ' the existing record's alphabetic name.
            If Trim(OldReaProNameProp) = Trim(ReaProNameProp) Then
                ' SelectedIndex is where the selection is put back afterwards; the row itself is
                ' taken from the selected item.
                NewRowIndex = MatListViewForm.lstMatList.SelectedIndex
                drEdit = CType(MatListViewForm.lstMatList.SelectedItem, DataRowView).Row
            Else
                ' FindStringExact gives -1 when the list, for example a filtered one, does not
                ' show the old alphabetic name.
                NewRowIndex = MatListViewForm.lstMatList.FindStringExact(AlphaNameExistingRecord)
                ' Indexing with (0) requires AlphaNameExistingRecord to name a row that is still
                ' in the table.
                drEdit = MatListDataSet.Tables("Materials List").Select("[Alpha Reactant Name] = '" & FENNODEXSearchRoutines.HandleQuotes(AlphaNameExistingRecord) & "'")(0)
            End If
        End If

        MatListViewForm = Nothing
        With drEdit
            drEdit.Item("Alpha Reactant Name") = EditForm.txtAlphaName.Text
            drEdit.Item("Reactant Name") = EditForm.txtReaProName.Text
            drEdit.Item("Emp FormulaRTF") = EditForm.stbMoleFormula.RTF

            If EditForm.txtMoleWt.Text.Trim = "" Then   'If the Mole Weight Text Box is Blank then Mole Wt is DBNull.value

                drEdit.Item("Mole Weight") = DBNull.Value

            Else

                If ManualMWProp Then 'Manual Mole Weight
                    ' The negative sign marks a typed-in weight, so 58.44 typed is stored as
                    ' -58.44. Formula weights are stored from the box text as they are.
                    drEdit.Item("Mole Weight") = CSng(EditForm.txtMoleWt.Text) * -1

                Else
                    drEdit.Item("Mole Weight") = EditForm.txtMoleWt.Text

                End If

            End If

            If Trim(EditForm.txtDensConcWt.Text) = "" Then
                drEdit.Item("Density") = System.DBNull.Value
            Else

                drEdit.Item("Density") = EditForm.txtDensConcWt.Text

            End If
            If Trim(EditForm.txtMP.Text) = "" Then
                drEdit.Item("Melting Point") = System.DBNull.Value
            Else
                drEdit.Item("Melting Point") = CSng(EditForm.txtMP.Text)
            End If
            If Trim(EditForm.txtBP.Text) = "" Then
                drEdit.Item("Boiling Point") = System.DBNull.Value
            Else
                drEdit.Item("Boiling Point") = CSng(EditForm.txtBP.Text)
            End If
            If Trim(EditForm.txtPress.Text) = "" Then
                drEdit.Item("Pressure") = System.DBNull.Value
            Else
                drEdit.Item("Pressure") = CSng(EditForm.txtPress.Text)
            End If
            If Trim(EditForm.txtDensOfSol.Text) = "" Then
                drEdit.Item("Density of Solution") = System.DBNull.Value
            Else
                drEdit.Item("Density of Solution") = EditForm.txtDensOfSol.Text
            End If
            If Trim(EditForm.txtMiscInfo.Text) = "" Then
                drEdit.Item("Miscellaneous Info") = System.DBNull.Value
            Else
                drEdit.Item("Miscellaneous Info") = EditForm.txtMiscInfo.Text
            End If


            ' Both option variables are set again from the form, so they match what was just
            ' written to the row.
            If EditForm.optDensity.Checked = True Then
                DensConcWtProp = 0
            ElseIf EditForm.optConcentration.Checked = True Then
                DensConcWtProp = 1
            Else
                DensConcWtProp = 2
            End If

            drEdit.Item("Dens Conc Wt") = DensConcWtProp

            If EditForm.optManualMW.Checked = True Then
                ManualMWProp = True
            Else
                ManualMWProp = False
            End If

        End With
        ' Under Mono, lstMatList and the bound boxes miss the first row added to an empty list: the
        ' row's blank Dens Conc Wt breaks the DensConcWtFormProp binding as it becomes current, and
        ' no later move of the position pushes its values. After a rename the selection does not
        ' move either, and the bound name box would write the old name back when the list closes.
        ' The refresh gives them the row's new values.
        CType(GlobalMatListForm.BindingContext(MatListDataSet.Tables("Materials List")), CurrencyManager).Refresh()
        ' NewRowIndex is the new row's position for an add, the selected index for an edit, or the
        ' list position of the old alphabetic name for a rename.
        Move_N_P_MatListSelection(NewRowIndex)
    End Sub
    ''' <summary>
    ''' After a rename, the row is selected directly. Otherwise the index has not changed, so the
    ''' selection is stepped one place and back to make it change. On the last item the step goes
    ''' backward, because Count would be out of range; an empty list is left as it is.
    ''' </summary>
    Sub Move_N_P_MatListSelection(ByVal intPosition As Integer)
        Dim MatListComboBox As ComboBox = GlobalMatListForm.lstMatList


        If Not (Trim(OldReaProNameProp) = Trim(ReaProNameProp)) Then

            ' An index of -1, from a failed FindStringExact, clears the selection.
            MatListComboBox.SelectedIndex = intPosition
        ElseIf MatListComboBox.Items.Count = 0 Then

        Else
            ' With a single item, index 0 is also the last, so the step goes to -1 (no selection)
            ' and back to 0.
            If MatListComboBox.SelectedIndex = MatListComboBox.Items.Count - 1 Then

                With MatListComboBox
                    .SelectedIndex -= 1
                    .SelectedIndex += 1

                End With

            Else
                With MatListComboBox

                    .SelectedIndex += 1
                    .SelectedIndex -= 1
                End With

            End If
        End If

    End Sub
    ''' <summary>
    ''' Passes the formula box's text through MolControl and writes back the formula it returns.
    ''' TextPasted is then applied from 0 to the new length to format the whole text, and the weight
    ''' goes to MWtLabel. If MFAmbiguity is set, the control's interpretation text is shown in a
    ''' message box.
    ''' </summary>
    Friend Sub UpdateEmpFormulaBox(ByVal ScriptTextBox As ScriptTextBox.ScriptTextBox, ByVal MWtLabel As TextBox)
        Dim MaxLength As Integer
        Dim MinLength As Integer
        'Used to format the Molecular Formula when it is changed inside the ScriptTextBox.
        With ScriptTextBox

            ' A blank or all-space formula leaves both the box and the weight label as they are.
            If .Text.Trim = "" Then
                Exit Sub
            Else
                MolControl.MolecularFormula = .Text
                .Text = MolControl.MolecularFormula

                MaxLength = Len(.Text)
                MinLength = 0
                .TextPasted(MinLength, MaxLength)
                ' A weight of exactly 0.1 shows "Error", exactly 0 shows a blank, and any other
                ' weight shows its text; for example, 18.015 shows "18.015".
                If MolControl.MolecularWeight = 0.1 Then
                    MWtLabel.Text = "Error"

                ElseIf MolControl.MolecularWeight = 0.0 Then
                    MWtLabel.Text = ""
                Else
                    MWtLabel.Text = CStr(MolControl.MolecularWeight)
                End If

                If MolControl.MFAmbiguity Then
                    MessageBox.Show(MolControl.AAInterpretationString)
                End If

            End If
        End With

    End Sub

    ''' <summary>
    ''' Empties every box and checks the density and formula-weight options. UpdatePropVariables
    ''' reads these as DensConcWtProp 0 and ManualMWProp False.
    ''' </summary>
    Public Sub ClearPropertyValues()
        With EditForm

            .txtAlphaName.Text = ""

            .txtBP.Text = ""
            .txtDensConcWt.Text = ""
            .txtDensOfSol.Text = ""
            .txtMiscInfo.Text = ""
            .txtMoleWt.Text = ""
            .txtMP.Text = ""
            .txtPress.Text = ""
            .txtReaProName.Text = ""
            .stbMoleFormula.RTF = ""
            .optDensity.Checked = True
            .optUseMF.Checked = True
        End With

    End Sub

    ''' <summary>
    ''' Binds lstMatList to the filtered view or to the whole table, and shows the number of items
    ''' now listed. The import calls it again so that merged rows appear.
    ''' </summary>
    Public Sub ConnectMatList()
        Dim MatListViewForm As MatListForm = GlobalMatListForm
        With MatListViewForm
            ' Set before the DataSource, so that the selection made when it is bound already reads
            ' the name and the key.
            .lstMatList.DisplayMember = "Alpha Reactant Name"
            .lstMatList.ValueMember = "PrimaryKey"
            If MatListFiltered Then
                .lstMatList.DataSource = FilteredMatListDataView
            Else
                .lstMatList.DataSource = MatListDataSet.Tables("Materials List")

            End If


            .lstMatList.Refresh()
            .lblNoOfItems.Text = CStr(.lstMatList.Items.Count)

        End With

    End Sub

    ''' <summary>
    ''' Merges each row of ImportMatListDataset's first table into the materials table by exact
    ''' reactant name. Unmatched rows are added; matched rows are overwritten or skipped according
    ''' to OverWrite. OverWrite starts at Yes for each import, so the first match is always asked
    ''' about. An exception stops the loop, keeps the rows merged so far, and shows the error.
    ''' </summary>
    Public Sub ImportMaterialsList()

        Dim Count As Integer
        Dim Filter As String
        Dim dr() As DataRow
        Dim ErrorMsg As String
        Dim OverWriteFrm As OverWriteQuestion = New OverWriteQuestion
        Dim ReaProName As String


        OverWrite = OverWriteType.Yes
        Dim ImportDatabaseWaitForm As New ImportDatabaseWait
        Cursor.Current = Cursors.WaitCursor
        ImportDatabaseWaitForm.Show()


        Try


            Dim dt As DataTable
            dt = ImportMatListDataset.Tables(0)
            For Count = 0 To dt.Rows.Count - 1

                If dt.Rows(Count).Item("Reactant Name") Is DBNull.Value Then
                    ReaProName = Nothing
                Else
                    ReaProName = CStr(dt.Rows(Count).Item("Reactant Name"))
                End If

                Filter = FENNODEXSearchRoutines.HandleQuotes(ReaProName)
                Filter = "[Reactant Name] = '" & Filter & "'"

                dr = MatListDataSet.Tables(0).Select(Filter)
                If dr.Length = 0 Then
                    Dim NewRow As DataRow
                    NewRow = MatListDataSet.Tables(0).NewRow()
                    FillRows(NewRow, dt.Rows(Count))
                    MatListDataSet.Tables(0).Rows.Add(NewRow)
                Else
                    ' After the dialog closes, OverWrite is read again, so the dialog's answer
                    ' takes effect through that variable.
                    If OverWrite = OverWriteType.Yes Or OverWrite = OverWriteType.No Then
                        ErrorMsg = "The Material " & ReaProName & " is on the Materials List. Overwrite with new data?"
                        OverWriteFrm.lblMessage.Text = ErrorMsg
                        ' Lines up the dialog's bottom-right corner with the list form's. For
                        ' example, a list form at Top 100 with Height 500 and a dialog of Height
                        ' 150 give Top 450.
                        OverWriteFrm.Top = GlobalMatListForm.Top + GlobalMatListForm.Height - OverWriteFrm.Height
                        OverWriteFrm.Left = GlobalMatListForm.Left + GlobalMatListForm.Width - OverWriteFrm.Width
                        OverWriteFrm.ShowDialog()
                    End If

                    If OverWrite = OverWriteType.Always Then
                        FillRows(dr(0), dt.Rows(Count))
                    ElseIf OverWrite = OverWriteType.Yes Then
                        FillRows(dr(0), dt.Rows(Count))
                    ElseIf OverWrite = OverWriteType.No Or OverWrite = OverWriteType.Never Then
                        ' No skips only this row and asks again at the next match. Never skips
                        ' this match and every later one without asking.
                        Continue For

                    End If
                End If

            Next
            dt = Nothing

            ConnectMatList()
            MatListDataChanged = True

            ImportDatabaseWaitForm.Close()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ImportDatabaseWaitForm.Close()
            Cursor.Current = Cursors.Default

            ' In a VB Catch, Err is filled from the caught exception, so the message shows the
            ' text, the error number and the full exception with its stack trace.
            Dim NewErr As String = ex.Message + Chr(13) + CStr(Err.Number) + Chr(13) + Chr(10) + ex.ToString
            MessageBox.Show(NewErr)
        End Try

    End Sub
    ''' <summary>
    ''' Copies every column of the materials table by name, so the source row must contain each of
    ''' those columns. A missing column puts the row back as it was and stops the import, whose
    ''' Catch shows the error.
    ''' </summary>
    Private Sub FillRows(ByVal NewRow As DataRow, ByVal ExistingRow As DataRow)

        Try
            Dim column As DataColumn
            ' BeginEdit and EndEdit make the whole copy a single edit, so CancelEdit can undo the
            ' columns already copied.
            NewRow.BeginEdit()
            For Each column In MatListDataSet.Tables(0).Columns
                NewRow.Item(column.ToString()) = ExistingRow.Item(column.ToString())
            Next column
            NewRow.EndEdit()

        Catch ex As Exception

            NewRow.CancelEdit()
            Throw
        End Try

    End Sub
#End Region

End Module

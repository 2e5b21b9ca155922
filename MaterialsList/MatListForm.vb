' A Windows Forms dialog for browsing a materials list. Load binds its labels and text boxes
' either to a filtered DataView or to the "Materials List" table of a shared dataset, and it
' enables the edit buttons only for the full table. Each TextChanged handler then copies the value
' the binding shows into a module-level property, so the current row is mirrored in globals. Edit,
' add, delete and import work through those globals. OK and Cancel store a dialog result globally
' before closing, and View All clears every binding and reruns Load.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports ScriptTextBox


Public Class MatListForm

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised once the user has confirmed a file in the import dialog, before ImportMaterialsList
    ''' runs, so handlers see ImportDBName already set.
    ''' </summary>
    Public Event ImportMatListButtonClick()

    ''' <summary>
    ''' Holds the row's "Dens Conc Wt" value, which chooses the density caption in
    ''' lblDensConcWt_TextChanged: 0 density, 1 Conc (M), 2 Wt%. A zero or blank density resets it
    ''' to 0.
    ''' </summary>
    Private m_DensConcWtFormProp As Short

    ''' <summary>
    ''' Must stay public because Load binds the form itself to it by name, and binding writes the
    ''' column value through this setter.
    ''' </summary>
    Public Property DensConcWtFormProp() As Short '1 = density, 2 =  conc., 3 = wt%
        Get
            DensConcWtFormProp = m_DensConcWtFormProp
        End Get
        Set(ByVal Value As Short)
            m_DensConcWtFormProp = Value
        End Set
    End Property

    Public Sub FormRaiseImportMatListClickEvent()
        RaiseEvent ImportMatListButtonClick()
    End Sub

    ''' <summary>
    ''' A double-click on the form background behaves like OK.
    ''' </summary>
    Private Sub MatListForm_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick

        Call cmdOK_Click(sender, e)

    End Sub

    Private Sub MatListForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Enter confirms the dialog the same way OK does.
        If e.KeyCode = Keys.Enter Then

            Call cmdOK_Click(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Also re-run by cmdViewAll_Click after all bindings are cleared. Adding a second binding to
    ''' the same control property raises an exception, so every binding added here must be removed
    ''' before a rerun.
    ''' </summary>
    Private Sub MatListForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ListDataSource As Object

        With Me

            'Need to know if filtered or unfiltered view is being shown.
            If MatListFiltered Then

                'If filtered, do not allow editing, adding, etc., to avoid any problems.
                .cmdDelete.Enabled = False
                .cmdEdit.Enabled = False
                .cmdAdd.Enabled = False
                .cmdImportList.Enabled = False

                'Use filtered data set.
                ListDataSource = FilteredMatListDataView

                'Set up binding for filtered data.
                MatListBindingManagerBase = .BindingContext(FilteredMatListDataView)

            Else

                'If not filtered, allow editing, adding, etc.
                .cmdDelete.Enabled = True
                .cmdEdit.Enabled = True
                .cmdAdd.Enabled = True
                .cmdImportList.Enabled = True


                'Use normal dataset.
                ListDataSource = MatListDataSet.Tables("Materials List")

                'Set up binding for normal data.
                MatListBindingManagerBase = .BindingContext(MatListDataSet, "Materials List")

            End If

            ConnectMatList()

            .txtReaProName.DataBindings.Add("Text", ListDataSource, "Reactant Name")


            ' Added before the density label binding because adding a binding pushes the current
            ' row's value at once. The mode is then set when lblDensConcWt_TextChanged first reads
            ' it to choose its caption.
            .DataBindings.Add("DensConcWtFormProp", ListDataSource, "Dens Conc Wt")
            .lblMoleWt.DataBindings.Add("Text", ListDataSource, "Mole Weight")
            ' Binds the RTF property rather than Text so the formula keeps its formatting, such as
            ' subscripts.
            .stbMolFormula.DataBindings.Add("RTF", ListDataSource, "Emp FormulaRTF")
            .lblDensConcWt.DataBindings.Add("Text", ListDataSource, "Density")
            .lblDensOfSol.DataBindings.Add("Text", ListDataSource, "Density of Solution")
            .lblMP.DataBindings.Add("Text", ListDataSource, "Melting Point")
            .lblBP.DataBindings.Add("Text", ListDataSource, "Boiling Point")
            .lblPress.DataBindings.Add("Text", ListDataSource, "Pressure")
            .txtMiscInfo.DataBindings.Add("Text", ListDataSource, "Miscellaneous Info")

            ' The item count is an Integer and becomes label text through the implicit conversion
            ' that Option Strict Off allows.
            .lblNoOfItems.Text = .lstMatList.Items.Count
            .lblReactantNo.Text = CurrentReaProNumberProp

           .chkCopyToDegC.Visible = IsCopyValuesToTemp_Pres_BPChkBoxVisible
           .lblzMaterialsAdded.Visible = IsAddToReactant_ProductLabel_TextBox_ButtonsVisible
           .lblReactantNo.Visible = IsAddToReactant_ProductLabel_TextBox_ButtonsVisible
           .cmdPreviousRea.Visible = IsAddToReactant_ProductLabel_TextBox_ButtonsVisible
           .cmdNextRea.Visible = IsAddToReactant_ProductLabel_TextBox_ButtonsVisible
           .cmdViewAll.Visible = IsViewListAllButtonVisible

           ' With the global flag set, OK moves to 40 pixels from the top of the form.
           If Move_OK_ButtonDown = True Then
               .cmdOK.Top = 40
           End If

            .chkCopyToDegC.Checked = IsCopyValuesToTempPressBP_CheckedProp

        End With

        ' With the add flag set, opening the form goes straight into the Add Material dialog,
        ' after all bindings exist.
        If AddToMatListGlobal Then
            cmdAdd_Click(sender, e)
            Exit Sub
        End If

    End Sub

    Private Sub lblMoleWt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMoleWt.TextChanged

        Dim MoleWt As Single

        ' Val returns 0 for empty or non-numeric text, so a blank field clears the display and the
        ' manual flag instead of reaching CSng.
        If Val(Me.lblMoleWt.Text) = 0 Then

            Me.lblManInput.Text = ""
            Me.lblMoleWtDisplay.Text = ""
            ManualMWProp = False
            MoleWtProp = 0

        Else

            MoleWt = CSng(Me.lblMoleWt.Text)
            MoleWtProp = MoleWt

            ' A negative stored weight marks a manual entry. For "-58.44" the display shows 58.44
            ' and "yes", while MoleWtProp keeps -58.44.
            If MoleWt < 0 Then

                Me.lblMoleWtDisplay.Text = System.Math.Abs(MoleWt)
                Me.lblManInput.Text = "yes"
                ManualMWProp = True

            Else

                Me.lblManInput.Text = "no"
                Me.lblMoleWtDisplay.Text = Me.lblMoleWt.Text
                ManualMWProp = False
                MoleWtProp = MoleWt

            End If 'MoleWt < 0 Then

        End If 'Val(Me.lblMoleWt.Text) = 0 Then

    End Sub 'lblMoleWt_TextChanged()

    Private Sub lblDensConcWt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDensConcWt.TextChanged

        ' Zero or blank density clears the text and forces mode 0. Setting the text raises this
        ' handler again, but the nested run finds the text already empty, so its assignment
        ' changes nothing and the recursion stops.
        If Val(Me.lblDensConcWt.Text) = 0 Then

            Me.lblDensConcWt.Text = ""
            DensityProp = Nothing
            m_DensConcWtFormProp = 0

        Else

            DensityProp = Me.lblDensConcWt.Text

        End If

        ' Mode 0 hides the solution-density pair. Modes 1 and 2 show it with their own caption,
        ' and any other value leaves the captions as they were.
        Select Case m_DensConcWtFormProp

            Case 0

                Me.lblzDensOfSol.Visible = False
                Me.lblDensOfSol.Visible = False
                Me.lblzDens.Text = "Density (g/mL)"

            Case 1

                Me.lblzDens.Text = "Conc (M)"
                Me.lblzDensOfSol.Visible = True
                Me.lblDensOfSol.Visible = True

            Case 2

                Me.lblzDensOfSol.Visible = True
                Me.lblDensOfSol.Visible = True
                Me.lblzDens.Text = "Wt%"

        End Select

        ' Publishes the mode after any reset above, so a blank density always reports 0.
        DensConcWtProp = m_DensConcWtFormProp

    End Sub

    Private Sub txtReaProName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReaProName.TextChanged

        ReaProNameProp = Me.txtReaProName.Text

    End Sub

    Private Sub stbMolFormula_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stbMolFormula.TextChanged
        EmpFormulaRTFProp = Me.stbMolFormula.RTF
    End Sub

    Private Sub lstMatList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMatList.SelectedIndexChanged

        AlphaReaProName = Me.lstMatList.Text
        ' With nothing selected, SelectedValue is Nothing, Convert.ToString gives an empty string
        ' and Val gives 0.
        PrimaryKeyValue = Val(Convert.ToString(Me.lstMatList.SelectedValue))

    End Sub

    Private Sub lblDensOfSol_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDensOfSol.TextChanged

        ' A blank solution density is stored as Nothing rather than as an empty string.
        If Me.lblDensOfSol.Text.Trim = "" Then

            DensOfSolProp = Nothing

        Else

            DensOfSolProp = Me.lblDensOfSol.Text

        End If

    End Sub

    Private Sub lblMP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMP.TextChanged

        If Me.lblMP.Text.Trim = "" Then

            MPProp = 0

        Else

            ' Val reads only the leading number, so "100 C" stores 100 and text with no leading
            ' digits stores 0. The boiling point and pressure handlers below follow the same rule.
            MPProp = Val(Me.lblMP.Text)

        End If

    End Sub

    Private Sub lblBP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBP.TextChanged

        If Me.lblBP.Text.Trim = "" Then

            BPProp = 0

        Else

            BPProp = Val(Me.lblBP.Text)

        End If

    End Sub

    Private Sub lblPress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPress.TextChanged

        If Me.lblPress.Text.Trim = "" Then

            PressProp = 0

        Else

            PressProp = Val(Me.lblPress.Text)

        End If

    End Sub

    Private Sub txtMiscInfo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMiscInfo.TextChanged

        MiscInfoProp = Me.txtMiscInfo.Text

        ' A blank entry is replaced by one space. The nested TextChanged this causes sees " ",
        ' trims it to blank, assigns the same text and stops. The second assignment below then
        ' stores " " and not the empty text stored first.
        If Me.txtMiscInfo.Text.Trim = "" Then

            Me.txtMiscInfo.Text = " "

        End If

        MiscInfoProp = Me.txtMiscInfo.Text

    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' The result goes into a global before closing, so the caller can read it once the form
        ' has been disposed.
        MatListFormDialogResultGlobal = DialogResult.OK

        Call FormOK_Cancel_Click()

    End Sub 'cmdOK_Click()

    Public Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        MatListFormDialogResultGlobal = DialogResult.Cancel

        Call FormOK_Cancel_Click()

    End Sub 'cmdCancel_Click()

    Private Sub FormOK_Cancel_Click()

        Me.Close()

        ' Disposes the shared global instance after closing, which is taken to be this form.
        GlobalMatListForm.Dispose()

    End Sub 'FormOK_Cancel_Click()

    Private Sub cmdNextRea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNextRea.Click

        ' Wraps forward: with 3 in total and 3 current, the number resets to 0 and then becomes 1.
        If TotalNoOfReaProProp = CurrentReaProNumberProp Then
            CurrentReaProNumberProp = 0
        End If

        CurrentReaProNumberProp = CurrentReaProNumberProp + 1
        Me.lblReactantNo.Text = CurrentReaProNumberProp

    End Sub

    Private Sub cmdPreviousRea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPreviousRea.Click

        ' Wraps backward: with 3 in total and 1 current, the number becomes 4 and then 3.
        If CurrentReaProNumberProp = 1 Then

            CurrentReaProNumberProp = TotalNoOfReaProProp + 1

        End If

        CurrentReaProNumberProp = CurrentReaProNumberProp - 1
        Me.lblReactantNo.Text = CurrentReaProNumberProp

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        ' True only while MatList_cmdEditClick runs, and reset as soon as it returns.
        EditButtonClicked = True
        'Used to distinguish between the Edit button and the Matlist double-click edit.
        NewFormType = AddToMatListFormType.EditMaterial

        MatListUpdate_Type = MatListUpdateType.EditMaterial

        ReaProNameChangedTo = ReaProNameProp

        ' Keeps the name from before editing so the edit routine can compare it with a renamed
        ' entry.
        OldReaProNameProp = ReaProNameProp

        ReaProNameExists = True

        MatList_cmdEditClick(m_DensConcWtFormProp)

        EditButtonClicked = False
        'Used to distinguish between the Edit button and the Matlist double-click edit.

    End Sub

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        ' Add uses the same update type as edit; NewFormType below is what marks this as an add.
        MatListUpdate_Type = MatListUpdateType.EditMaterial

        ReaProNameProp = ""

        With EditForm

                AddToMatListFormLoad = True
                ' Clears the shared properties so the add dialog opens without the current row's
                ' values.
                ClearPropertyValues()
                EditForm.lblYesQuestion.Text = ""
                EditForm.Text = "Add Material"
                EditForm.cmdYes.Enabled = False 'Used in EditForm so that the msg box does not
                'ask the users if they want to save a reaction which has already been saved before.
                NewFormType = AddToMatListFormType.AddMaterial
                ReaProNameExists = False
                ' ShowDialog blocks until the edit form closes, so the name read next reflects any
                ' changes made there.
                EditForm.ShowDialog()
                'Allows for a reaction to be automatically entered and other changes done, then the reaction information 
                'to be transferred to the calling form.
                ReaProNameProp = Me.txtReaProName.Text


        End With

        With Me.lstMatList

            ' Moving the selection away and back leaves the same item selected but raises
            ' SelectedIndexChanged twice. On the last item it steps back first so the index never
            ' passes Count - 1. An empty list has nothing to move.
            If .Items.Count = 0 Then

            ElseIf .SelectedIndex = (.Items.Count - 1) Then

                .SelectedIndex = (.SelectedIndex - 1)
                .SelectedIndex = (.SelectedIndex + 1)

            Else

                .SelectedIndex = (.SelectedIndex + 1)
                .SelectedIndex = (.SelectedIndex - 1)

            End If

        End With

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Dim MatListTable As DataTable
        Dim RowCount As Long
        Dim MatListTableView As DataView
        Dim RowFilter As String

        MatListTable = GlobalModule.MatListDataSet.Tables(0)
        MatListTableView = New DataView(MatListTable)

        ' Builds a filter on the PrimaryKey column and doubles embedded quotes so the value stays
        ' one literal: ab'c becomes 'ab''c'.
        RowFilter = "PrimaryKey = '" & Replace(CStr(Me.lstMatList.SelectedValue), "'", "''") & "'"

        With MatListTableView
            .RowFilter = RowFilter
            RowCount = .Count
        End With

        If RowCount = 0 Then

            Exit Sub

        Else

            ' Deleting through the view marks the matching row in Tables(0) as deleted and sets
            ' the changed flag. With no match the method returns without any change.
            MatListTableView.Item(0).Delete()
            MatListDataChanged = True

        End If

    End Sub

    Private Sub cmdViewAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdViewAll.Click

        With Me

            ' Cleared before Load runs, so Load picks the full table and turns the edit buttons
            ' back on.
            MatListFiltered = False

            ' Every binding that Load adds is removed here, including the form's own, because Load
            ' adds them all again.
            Me.DataBindings.Clear()

            .txtReaProName.DataBindings.Clear()
            .lblMoleWt.DataBindings.Clear()
            .stbMolFormula.DataBindings.Clear()
            .lblDensConcWt.DataBindings.Clear()
            .lblDensOfSol.DataBindings.Clear()
            .lblMP.DataBindings.Clear()
            .lblBP.DataBindings.Clear()
            .lblPress.DataBindings.Clear()
            .txtMiscInfo.DataBindings.Clear()

            MatListForm_Load(sender, e)

        End With

    End Sub

    Private Sub cmdImportList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImportList.Click

        Call CommonFileDialogSettings(Me.dlgOpenFileForImport)

        Dim dlgResult As Windows.Forms.DialogResult

        dlgResult = Me.dlgOpenFileForImport.ShowDialog()

        ' Only a confirmed file is recorded and announced, and only then is it imported. Cancel
        ' returns without importing.
        If dlgResult = Windows.Forms.DialogResult.OK Then

            ImportDBName = Me.dlgOpenFileForImport.FileName

            FormRaiseImportMatListClickEvent()

        Else
            Exit Sub ' user hit cancel -- just exit

        End If

        Call ImportMaterialsList()

    End Sub 'cmdImportList_Click()

    Private Sub CommonFileDialogSettings(ByVal dlgOpenDatabase As OpenFileDialog)

        ' Limits the dialog to existing .cdb files, adds the extension when it is left out, and
        ' starts in the directory kept in ImportDBNInitialDirectory.
        dlgOpenDatabase.DefaultExt = "cdb"
        dlgOpenDatabase.CheckFileExists = True
        dlgOpenDatabase.CheckPathExists = True
        dlgOpenDatabase.AddExtension = True
        dlgOpenDatabase.Filter = "CIARA Database Files (*.cdb)|*.cdb"
        dlgOpenDatabase.ValidateNames = True
        dlgOpenDatabase.Title = "Open a CIARA Database"
        dlgOpenDatabase.InitialDirectory = ImportDBNInitialDirectory

    End Sub

    Private Sub chkCopyToDegC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCopyToDegC.CheckedChanged

        ' Mirrors the box into the global that Load reads back, so the choice carries over to the
        ' next time the form opens.
        IsCopyValuesToTempPressBP_CheckedProp = Me.chkCopyToDegC.Checked

    End Sub


End Class

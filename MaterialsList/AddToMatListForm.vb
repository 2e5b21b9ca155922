Public Class AddToMatListForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region


    Private Sub AddToMatListForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddToMatListFormLoading = True
        OldReaProNameProp = GlobalMatListForm.txtReaProName.Text
        ReaProNameChangedTo = OldReaProNameProp
        If AddToMatListGlobal Then
            txtReaProName.Text = GlobalReaProMatListData.Name
            txtMoleWt.Text = GlobalReaProMatListData.MolWeight
            txtDensOfSol.Text = GlobalReaProMatListData.DensOfSol
            txtDensConcWt.Text = GlobalReaProMatListData.Density
            stbMoleFormula.RTF = GlobalReaProMatListData.MolFormula
            If GlobalReaProMatListData.ManualMW Then
                optManualMW.Checked = True
            Else
                optUseMF.Checked = True
            End If
            ' Values other than 0, 1 or 2 leave the current option selected.
            Select Case GlobalReaProMatListData.DensConWt
                Case 0
                    optDensity.Checked = True
                Case 1
                    optConcentration.Checked = True
                Case 2
                    optWtPer.Checked = True
            End Select
        End If

        ' Called directly so the display fills on load even though the Refresh button starts
        ' disabled.
        cmdRefreshDisplay_Click(sender, e)


    End Sub


    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        Call AddToMatList_cmdYesClick()
        MatListDataChanged = True

        ' Passing sender through means cmdNo_Click sees cmdYes as the sender and sets
        ' AddToMatListCancel to False, so a Yes is not reported as a cancel; Replace does the same.
        cmdNo_Click(sender, e)

    End Sub

    Public Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        If sender Is cmdYes OrElse sender Is cmdReplace Then
            AddToMatListCancel = False
        Else
            AddToMatListCancel = True
        End If

        Dim I As Integer = GlobalMatListForm.lstMatList.SelectedIndex
        ' Cleared so the next load does not refill the fields from GlobalReaProMatListData unless
        ' the caller sets the flag again.
        AddToMatListGlobal = False
        Call Move_N_P_MatListSelection(I)

        ' Closing a modal dialog only hides it, so the same instance and its control values
        ' survive for the next ShowDialog; unlike Hide, it also gives the owner back its input.
        Me.Close()
    End Sub


    Private Sub cmdRefreshDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshDisplay.Click
        '' If the refresh button is clicked then update the display.
        '' If something else clicked then the leave event (and not refresh display)
        '' will be handled and will do the refresh.
        If TextBoxLeave Then
            TextBoxLeave = False
        Else
            RefreshButtonClick_LeaveTxtBox()
        End If

    End Sub

    Private Sub txtAlphaName_txtReaProName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReaProName.Leave, txtAlphaName.Leave
        TextBoxLeave = True
        RefreshButtonClick_LeaveTxtBox()
    End Sub

    Private Sub RefreshButtonClick_LeaveTxtBox()
        Call RefreshDisplay()
        '' Test for and reset the EditButtonClicked flag if an 
        '' Edit button on the main form of MatList was clicked.
        '' Noting that the Main MatList screen data was changed by (EditButtonClicked = True)
        '' it does not need to be changed by this because this screen is for new entry only.
        If EditButtonClicked Then
            EditButtonClicked = False
        ElseIf txtAlphaName.Text = "" And txtReaProName.Text.Trim <> "" Then
            '' When flag "EditButtonClicked = True then the
            '' AlphaReaProName has already been changed by that type process by the Replace button.  If Replace 
            '' was not clicked then the focus on this txtbox tests (else) not to change
            '' the AlphaReaProName due to the click of replace (in this case, the no flag is taken)
            AlphaReaProName = FENNODEXStringRoutines.GetAlphaName(txtReaProName.Text)
            txtAlphaName.Text = AlphaReaProName
        End If
    End Sub


    Private Sub cmdReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReplace.Click
        MatListUpdate_Type = MatListUpdateType.ReplaceMaterial
        MatListDataChanged = True

        AddToMatList_cmdYesClick()
        cmdNo_Click(sender, e)
    End Sub

    Private Sub txtReaProName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReaProName.TextChanged
        '' Same as the routine below for Alphabetic Name
        ReactantNameChanged = True
        ' The first TextChanged while AddToMatListFormLoad is set only clears the flag, leaving
        ' the buttons as they are.
        If AddToMatListFormLoad Then
            AddToMatListFormLoad = False
        Else
            ReaProNameChangedTo = txtReaProName.Text
            ' After a name edit, Yes and Replace stay disabled and Refresh becomes available.
            cmdYes.Enabled = False
            cmdReplace.Enabled = False
            cmdRefreshDisplay.Enabled = True
        End If
    End Sub


    Private Sub txtAlphaName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlphaName.TextChanged
        '' The AlphaName textbox was changed (This code is executed only when the text is
        '' changed by typing, delete or backspace in the text box).  When a name is suggested
        '' it is done through the Suggest Button and that triggers the flag of EditButtonClicked
        '' eventhough the only thing done by this button is to suggest the Alphabetic name.)
        If EditButtonClicked Then
            '' Exit because this is running after a Edit button is triggered on the main
            '' MatList screen and that change is possible if the Name is suggested.  
        Else
            AlphaReaNameChanged = True
            cmdYes.Enabled = False
            cmdReplace.Enabled = False
            cmdRefreshDisplay.Enabled = True
        End If
    End Sub

    Private Sub stbMoleFormula_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stbMoleFormula.Leave, cmdOK.Click
        ' With manual input the typed molecular weight is left as is.
        If optManualMW.Checked Then
        Else
            If stbMoleFormula.Text.Trim = "" Then
                txtMoleWt.Text = ""
            Else
                ' The handler also runs for cmdOK.Click, so the formula box is passed, not sender.
                Call UpdateEmpFormulaBox(stbMoleFormula, txtMoleWt)
            End If
        End If

    End Sub

    Private Sub optUseMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseMF.CheckedChanged
        If optUseMF.Checked Then
            txtMoleWt.ReadOnly = True
            stbMoleFormula.EnableSubscripts = True
        Else
            txtMoleWt.ReadOnly = False
            stbMoleFormula.EnableSubscripts = False
        End If
    End Sub

    Private Sub txtReaProName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReaProName.Enter
        '' A procedure so that the code in txtReaProName_TextChanged
        '' will not run.
        AddToMatListFormLoad = False
    End Sub

    Private Sub optDensity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDensity.CheckedChanged
        If optDensity.Checked Then
            ' Density of solution is shown only for concentration or weight percent input.
            lblDensOfSol.Visible = False
            txtDensOfSol.Visible = False
        Else
            lblDensOfSol.Visible = True
            txtDensOfSol.Visible = True
        End If
    End Sub

    Private Sub cmdSuggestAlphaName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuggestAlphaName.Click
        AlphaReaProName = FENNODEXStringRoutines.GetAlphaName(txtReaProName.Text)
        txtAlphaName.Text = AlphaReaProName
        Call RefreshDisplay()
        ' Setting txtAlphaName.Text above raises TextChanged, which marks the name as changed;
        ' this clears that mark for a suggested name.
        AlphaReaNameChanged = False
    End Sub

    Private Sub lblToggleSubscript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblToggleSubscript.Click
        ToggleSubscriptRoutine(stbMoleFormula)
    End Sub

    Public Sub ToggleSubscriptRoutine(ByVal AtvControl As Control)
        ' AtvControl must be a ScriptTextBox, otherwise CurrentBox stays Nothing and the With
        ' block throws.
        Dim CurrentBox As ScriptTextBox.ScriptTextBox = Nothing
        If TypeOf AtvControl Is ScriptTextBox.ScriptTextBox Then
            CurrentBox = CType(AtvControl, ScriptTextBox.ScriptTextBox)
        End If
        With CurrentBox
            ' The -2 test matches the designer's SubscriptFontOffset; if that offset changes, this
            ' test must follow.
            If .SelectionCharOffset <= -2 Then ' Check if string is subscripted
                .SelectionCharOffset = 0
                .SelectionFontSize = .Font.Size
            Else
                .SelectionCharOffset = .SubscriptFontOffset
                .SelectionFontSize = .SubscriptFontSize
            End If
        End With
    End Sub
End Class

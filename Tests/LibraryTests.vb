Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the molecular weight control directly, without a form.
''' </summary>
Public Class MolWtCtrlTests

    <Fact>
    Public Sub FormulaGivesWeightAndNormalisedText()
        Dim Control As New MolWtCtrl.MolWtCtrl
        ' Lowercase input is expected normalised to element case; H2O weighs 2 × 1.00794 + 15.9994
        ' = 18.01528, compared to four decimals, and an empty formula weighs 0.
        Control.MolecularFormula = "h2o"
        Assert.Equal("H2O", Control.MolecularFormula)
        Assert.Equal(18.01528, Control.MolecularWeight, 4)

        Control.MolecularFormula = "2h2o"
        Assert.Equal(0.1, Control.MolecularWeight)

        Control.MolecularFormula = ""
        Assert.Equal(0.0, Control.MolecularWeight)
    End Sub

    <Fact>
    Public Sub AmbiguousPairSettingChangesTheReading()
        Dim Control As New MolWtCtrl.MolWtCtrl
        ' Read by default as carbon and oxygen and flagged ambiguous; setting m_co to UpperLower
        ' makes the same input read as Co, with a different weight, until
        ' SetAmbiguousAtomsToDefault restores the default.
        Control.MolecularFormula = "co"
        Assert.Equal("CO", Control.MolecularFormula)
        Dim AsCarbonMonoxide As Double = Control.MolecularWeight
        Assert.True(Control.MFAmbiguity)
        Assert.Contains("CO", Control.AAInterpretationString)

        Control.m_co = MolWtCtrl.MolWtCtrl.AAType.UpperLower
        Control.MolecularFormula = "co"
        Assert.Equal("Co", Control.MolecularFormula)
        Assert.NotEqual(AsCarbonMonoxide, Control.MolecularWeight)
        Assert.Contains("Co", Control.AAInterpretationString)

        Control.SetAmbiguousAtomsToDefault()
        Control.MolecularFormula = "co"
        Assert.Equal("CO", Control.MolecularFormula)
    End Sub

End Class

Public Class ScriptTextBoxTests

    ''' <summary>
    ''' Selecting a single character keeps SelectionFont from being Nothing, as it is for a
    ''' selection with mixed fonts, so the size read is that character's.
    ''' </summary>
    Private Shared Function FontSizeAt(ByVal Box As ScriptTextBox.ScriptTextBox, ByVal Index As Integer) As Single
        Box.txtTextBox.SelectionStart = Index
        Box.txtTextBox.SelectionLength = 1
        Return Box.txtTextBox.SelectionFont.Size
    End Function

    <Fact>
    Public Sub PastedDigitsShowInTheSubscriptFont()
        Dim Box As New ScriptTextBox.ScriptTextBox
        ' Creating the handle lets the inner rich text keep per-character formatting without a
        ' form.
        Box.CreateControl()
        Box.Text = "H2O"
        ' Formats all three characters as pasted text: the 2 at index 1 is expected in the
        ' subscript size, the H at index 0 not.
        Box.TextPasted(0, 3)
        Assert.Equal(Box.SubscriptFontSize, FontSizeAt(Box, 1))
        Assert.NotEqual(Box.SubscriptFontSize, FontSizeAt(Box, 0))
    End Sub

    <Fact>
    Public Sub DisabledSubscriptsLeaveDigitsInTheNormalFont()
        Dim Box As New ScriptTextBox.ScriptTextBox
        Box.CreateControl()
        ' Turned off before the text goes in, so the pasted 2 keeps the normal size.
        Box.EnableSubscripts = False
        Box.Text = "H2O"
        Box.TextPasted(0, 3)
        Assert.NotEqual(Box.SubscriptFontSize, FontSizeAt(Box, 1))
    End Sub

End Class

Public Class FENNODEX201Tests

    <Fact>
    Public Sub AlphaNameMovesALeadingLocantOrPrefixBehind()
        ' Leading locants and prefixes such as 2-, 1,2-, n- and tert- move behind the name after a
        ' comma, and surrounding spaces are trimmed.
        Dim Routines As New FENNODEX201.StringRoutinesClass
        Assert.Equal("Propanol, 2-", Routines.GetAlphaName("2-Propanol"))
        Assert.Equal("Dichloroethane, 1,2-", Routines.GetAlphaName("1,2-Dichloroethane"))
        Assert.Equal("Butyl alcohol, n-", Routines.GetAlphaName("n-Butyl alcohol"))
        Assert.Equal("Butanol, tert-", Routines.GetAlphaName("tert-Butanol"))
        Assert.Equal("Water", Routines.GetAlphaName(" Water "))
    End Sub

End Class

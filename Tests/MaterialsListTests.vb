Imports Xunit
Imports MaterialsList

Public Class MaterialsListTests

    ''' <summary>
    ''' A materials list as the program fills it, with the given names (PrimaryKey 0, 1, ...).
    ''' </summary>
    Friend Shared Function NewMatList(ByVal ParamArray Names() As String) As DataSet
        ' The column types copy the program's table: text for most fields, Short for "Dens Conc
        ' Wt" and "Format Integer", Double for the weights and temperatures, and Long for
        ' PrimaryKey. Tests compare stored values against these types.
        Dim Table As New DataTable("Materials List")
        For Each Column As String In {"Reactant Name", "Emp Formula", "Emp FormulaRTF", "Density", "Alpha Reactant Name", "Miscellaneous Info", "Density of Solution"}
            Table.Columns.Add(Column, GetType(String))
        Next
        Table.Columns.Add("Dens Conc Wt", GetType(Short))
        Table.Columns.Add("Mole Weight", GetType(Double))
        For Each Column As String In {"Melting Point", "Boiling Point", "Pressure"}
            Table.Columns.Add(Column, GetType(Double))
        Next
        Table.Columns.Add("Format Integer", GetType(Short))
        Table.Columns.Add("PrimaryKey", GetType(Long))
        For Each Name As String In Names
            Dim Row As DataRow = Table.NewRow()
            Row("Reactant Name") = Name
            Row("Alpha Reactant Name") = Name
            ' Every row starts with density "1". ImportInto sets the imported rows to "2", so
            ' Densities shows which rows an import overwrote.
            Row("Density") = "1"
            ' Rows.Count is read before the row is added, so the keys run 0, 1, 2 in name order.
            Row("PrimaryKey") = Table.Rows.Count
            Table.Rows.Add(Row)
        Next
        Dim Data As New DataSet
        Data.Tables.Add(Table)
        Return Data
    End Function

    ''' <summary>
    ''' Sets the shared module state that ConnectMatList reads before it is called: the dataset, the
    ''' unfiltered flag and a new list form.
    ''' </summary>
    Private Shared Sub OpenList(ByVal Data As DataSet)
        GlobalModule.MatListDataSet = Data
        GlobalModule.MatListFiltered = False
        GlobalModule.GlobalMatListForm = New MatListForm
        ConnectMatList()
    End Sub

    <Fact>
    Public Sub AddedMaterialIsStoredWithManualWeightNegativeAndBlanksAsNull()
        Dim Data As DataSet = NewMatList("Ethanol")
        OpenList(Data)
        ' Module state lives beyond one test, so the property values are cleared before the edit
        ' form is filled.
        ClearPropertyValues()
        With EditForm
            .txtReaProName.Text = "Water"
            .txtAlphaName.Text = "Water"
            .optManualMW.Checked = True
            .txtMoleWt.Text = "18.02"
            .txtBP.Text = "100"
        End With
        UpdatePropVariables()
        Assert.True(ManualMWProp)
        MatListUpdate_Type = MatListUpdateType.AddMaterial
        UpdateMatListData()

        Dim Row As DataRow = Data.Tables(0).Rows(1)
        Assert.Equal("Water", Row("Reactant Name"))
        ' A weight entered by hand is expected back negated: 18.02 is stored as -18.02. The
        ' comparison is to four decimal places.
        Assert.Equal(-18.02, CDbl(Row("Mole Weight")), 4)
        Assert.Equal(100.0, CDbl(Row("Boiling Point")))
        ' Fields left blank, including Density, must be stored as DBNull and not as empty text.
        Assert.Equal(DBNull.Value, Row("Melting Point"))
        Assert.Equal(DBNull.Value, Row("Density"))
        ' The new row gets key 1, the next key after Ethanol's 0.
        Assert.Equal(1L, Row("PrimaryKey"))
    End Sub

    <Fact>
    Public Sub NameWithApostropheIsFoundByRefreshDisplay()
        OpenList(NewMatList("Water", "Dragon's blood"))
        AddToMatListFormLoading = False
        NewFormType = AddToMatListFormType.EditMaterial
        ' An apostrophe is the quote character of DataTable filter expressions. The test requires
        ' that the name is still found without any dialog, at key 1 (the second row), and that the
        ' update becomes an edit.
        ReaProNameChangedTo = "Dragon's blood"
        EditForm.txtReaProName.Text = "Dragon's blood"
        EditForm.txtAlphaName.Text = "Dragon's blood"
        Using Answerer As New DialogAnswerer()
            RefreshDisplay()
            Assert.Empty(Answerer.Seen)
        End Using
        Assert.True(ReaProNameExists)
        Assert.Equal(1L, PrimaryKeyValue)
        Assert.Equal(MatListUpdateType.EditMaterial, MatListUpdate_Type)
    End Sub

    <Fact>
    Public Sub EditInAFilteredListChangesTheSelectedMaterial()
        Dim Data As DataSet = NewMatList("A", "B", "C")
        GlobalModule.MatListDataSet = Data
        ' The filter hides A, so the view lists B and C. Index 1 of the view is C, which is row 2
        ' of the table.
        GlobalModule.FilteredMatListDataView = New DataView(Data.Tables(0), "[Reactant Name] <> 'A'", "", DataViewRowState.CurrentRows)
        GlobalModule.MatListFiltered = True
        GlobalModule.GlobalMatListForm = New MatListForm
        ConnectMatList()
        GlobalMatListForm.lstMatList.SelectedIndex = 1
        ClearPropertyValues()
        With EditForm
            .txtReaProName.Text = "C"
            .txtAlphaName.Text = "C"
            .txtDensConcWt.Text = "5"
        End With
        UpdatePropVariables()
        OldReaProNameProp = "C"
        MatListUpdate_Type = MatListUpdateType.EditMaterial
        UpdateMatListData()
        ' "1,1,5" means the edit reached C, the row the view selected. B is index 1 of the
        ' unfiltered table and is left unchanged.
        Assert.Equal("1,1,5", Densities(Data))
    End Sub

    ''' <summary>
    ''' Opens Data, fills the import set with the given names at density "2", and clicks the named
    ''' buttons in order on each dialog that appears. The answerer is disposed before it is
    ''' returned, so Seen holds exactly the dialogs that the import raised.
    ''' </summary>
    Private Shared Function ImportInto(ByVal Data As DataSet, ByVal ImportNames() As String, ByVal ParamArray Answers() As String) As DialogAnswerer
        OpenList(Data)
        ImportMatListDataset = NewMatList(ImportNames)
        For Each Row As DataRow In ImportMatListDataset.Tables(0).Rows
            Row("Density") = "2"
        Next
        Dim Answerer As New DialogAnswerer(Answers.Select(Function(Name) DialogAnswerer.Click(Name)).ToArray())
        ImportMaterialsList()
        Answerer.Dispose()
        Return Answerer
    End Function

    Private Shared Function Densities(ByVal Data As DataSet) As String
        Return String.Join(",", Data.Tables(0).Rows.Cast(Of DataRow).Select(Function(Row) CStr(Row("Density"))))
    End Function

    <Fact>
    Public Sub ImportAsksForEachKnownNameUntilAlways()
        Dim Data As DataSet = NewMatList("A", "B", "C", "D", "E")
        ' Trace: A is asked and answered Yes, so it is overwritten with 2. B is answered No and
        ' keeps 1. C is answered Always, so C, D and E are overwritten without another dialog.
        ' That makes three dialogs in all. F is new and is appended at row 5.
        Dim Answerer As DialogAnswerer = ImportInto(Data, {"A", "B", "C", "D", "E", "F"}, "cmdYes", "cmdNo", "cmdAlways")
        Assert.Equal(3, Answerer.Seen.Count)
        Assert.Equal("2,1,2,2,2,2", Densities(Data))
        Assert.Equal("F", Data.Tables(0).Rows(5)("Reactant Name"))
        Assert.True(MatListDataChanged)
    End Sub

    <Fact>
    Public Sub ImportNeverKeepsEveryKnownName()
        Dim Data As DataSet = NewMatList("A", "B")
        ' Never, given for A, also keeps B without asking. Only C, which is new, arrives with
        ' density 2.
        Dim Answerer As DialogAnswerer = ImportInto(Data, {"A", "B", "C"}, "cmdNever")
        Assert.Equal(1, Answerer.Seen.Count)
        Assert.Equal("1,1,2", Densities(Data))
    End Sub

End Class

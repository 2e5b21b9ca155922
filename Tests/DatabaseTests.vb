Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit
Imports Bramevan
Imports MaterialsList

''' <summary>
''' The File and Lists menus' materials lists, on .cdb files made for each test from the one that
''' ships with the program.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh form per test, as in ConverterTests; the lists themselves live as files under
    ''' Folder.
    ''' </summary>
    Private ReadOnly Main As BramevanMain
    ''' <summary>
    ''' One temporary folder holds every .cdb a test makes, so Dispose can remove them all at once.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "BramevanTests")

    Public Sub New()
        ' Does nothing when the folder already exists.
        Directory.CreateDirectory(Folder)
        File.Delete(ConverterTests.ConfigurationFile)
        Main = New BramevanMain
        Main.Show()
        ' Every test starts from a copy holding three materials; the third has Dens Conc Wt 1 and
        ' no boiling point or pressure, and several tests below count on exactly these three
        ' names.
        ConfigurationValuesToSave.DefaultDatabaseName = MakeMatList("Main.cdb", {"Water", "1", 0, 100, 760}, {"Ethanol", "0.8", 0, 78.4, 760}, {"Hydrochloric acid", "12", 1, DBNull.Value, DBNull.Value})
        MatListDBOpen = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        File.Delete(ConverterTests.ConfigurationFile)
        ' The recursive delete takes every list file the test made or changed along with the
        ' folder.
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' A copy of the shipped list holding the materials given as name, density, Dens Conc Wt,
    ''' boiling point, pressure and, where given, the formula's RTF.
    ''' </summary>
    Private Function MakeMatList(ByVal Name As String, ByVal ParamArray Materials()() As Object) As String
        ' The shipped file is copied over any earlier copy of the same name, so a name reused
        ' within a test starts again from the shipped list.
        Dim FileName As String = Path.Combine(Folder, Name)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GalridexMatLst-Ver4_0.cdb"), FileName, True)
        Using Connection As New SqliteConnection("Data Source=" & FileName)
            Connection.Open()
            For Each Material() As Object In Materials
                ' The seven ? placeholders are bound by position, so the values below must follow
                ' the column order of this statement.
                Using Command As New SqliteCommand("INSERT INTO [Materials List] ([Reactant Name], [Alpha Reactant Name], Density, [Dens Conc Wt], [Boiling Point], Pressure, [Emp FormulaRTF]) VALUES (?, ?, ?, ?, ?, ?, ?)", Connection)
                    ' The name is stored both as name and as alphabetic name, unchanged, so the
                    ' seeded rows carry their plain names; a material without a sixth element gets
                    ' DBNull as its formula.
                    For Each Value As Object In {Material(0), Material(0), Material(1), Material(2), Material(3), Material(4), If(Material.Length > 5, Material(5), DBNull.Value)}
                        Command.Parameters.Add(New SqliteParameter() With {.Value = Value})
                    Next
                    ' With no materials given, the file is returned as shipped, which
                    ' FirstMaterialIsAddedToTheShippedEmptyList treats as its empty list.
                    Command.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' The connection is closed by now, so the file is not held open when the program opens it.
        Return FileName
    End Function

    ''' <summary>
    ''' Maps each row's name to one column's text; a repeated name keeps its last row, and the
    ''' column name is placed inside brackets in the SQL text, so only plain column names chosen by
    ''' the tests are passed.
    ''' </summary>
    Private Function ReadMatList(ByVal FileName As String, Optional ByVal Column As String = "Density") As Dictionary(Of String, String)
        Dim Values As New Dictionary(Of String, String)
        Using Connection As New SqliteConnection("Data Source=" & FileName)
            Connection.Open()
            Using Reader As SqliteDataReader = New SqliteCommand("SELECT [Reactant Name], [" & Column & "] FROM [Materials List]", Connection).ExecuteReader()
                While Reader.Read()
                    ' Values are compared as the text that ToString gives, not as numbers.
                    Values(Reader.GetString(0)) = Reader.GetValue(1).ToString()
                End While
            End Using
        End Using
        Return Values
    End Function

    ''' <summary>
    ''' Answers the Add Material dialog: 2-Propanol, density 0.786, boiling point 82.5.
    ''' </summary>
    Private Shared ReadOnly AddPropanol As Action(Of Form) = Sub(Dialog)
                                                                 ' Focusing the name box before typing and then
                                                                 ' moving focus to the alphabetic name box, with
                                                                 ' messages pumped, lets the name box's leave
                                                                 ' handling run before Refresh and Yes; the tests
                                                                 ' then find the entry listed as "Propanol, 2-" with
                                                                 ' 0.786 in the Density column.
                                                                 Dim Add As AddToMatListForm = CType(Dialog, AddToMatListForm)
                                                                 Add.txtReaProName.Focus()
                                                                 Add.txtReaProName.Text = "2-Propanol"
                                                                 Add.txtDensConcWt.Text = "0.786"
                                                                 Add.txtBP.Text = "82.5"
                                                                 Add.txtAlphaName.Focus()
                                                                 Application.DoEvents()
                                                                 Add.cmdRefreshDisplay.PerformClick()
                                                                 Add.cmdYes.PerformClick()
                                                             End Sub

    <Fact>
    Public Sub AddedMaterialIsInTheFileAfterTheListCloses()
        Dim Listed As Integer
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 ' The list form is answered twice: here, where the
                                                 ' three seeded names are counted and Add opens the
                                                 ' Add dialog, and again after that dialog closes,
                                                 ' when the third answer clicks OK.
                                                 Listed = CType(Dialog, MatListForm).lstMatList.Items.Count
                                                 DialogAnswerer.Click("cmdAdd")(Dialog)
                                             End Sub, AddPropanol, DialogAnswerer.Click("cmdOK"))
            Main.mnsListsMaterialsList.PerformClick()
        End Using
        Assert.Equal(3, Listed)
        ' Four rows after closing: the three seeded ones and 2-Propanol.
        Dim Stored As Dictionary(Of String, String) = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)
        Assert.Equal("0.786", Stored("2-Propanol"))
        Assert.Equal(4, Stored.Count)
    End Sub

    <Fact>
    Public Sub MaterialAddedAfterADeleteLeavesTheOthersAsTheyWere()
        ' A single answer drives the list: Add's PerformClick waits inside the modal Add dialog,
        ' which the timer still reaches and answers with AddPropanol, before OK runs.
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim List As MatListForm = CType(Dialog, MatListForm)
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Hydrochloric acid")
                                                 List.cmdDelete.PerformClick()
                                                 List.cmdAdd.PerformClick()
                                                 List.cmdOK.PerformClick()
                                             End Sub, AddPropanol)
            Main.mnsListsMaterialsList.PerformClick()
            ' Two captions: the list and the Add dialog, with no prompt between them.
            Assert.Equal(2, Answerer.Seen.Count)
        End Using
        Dim Stored As Dictionary(Of String, String) = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)
        ' Hydrochloric acid is gone while Ethanol and Water keep their densities.
        Assert.Equal("2-Propanol=0.786;Ethanol=0.8;Water=1", String.Join(";", Stored.OrderBy(Function(Pair) Pair.Key).Select(Function(Pair) Pair.Key & "=" & Pair.Value)))
    End Sub

    <Fact>
    Public Sub DeleteRemovesAMaterialAddedSinceTheListOpened()
        Using Answerer As New DialogAnswerer(DialogAnswerer.Click("cmdAdd"), AddPropanol,
                                             Sub(Dialog)
                                                 Dim List As MatListForm = CType(Dialog, MatListForm)
                                                 ' The list shows the new entry by its alphabetic
                                                 ' name, so it is found as "Propanol, 2-".
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Propanol, 2-")
                                                 List.cmdDelete.PerformClick()
                                                 List.cmdOK.PerformClick()
                                             End Sub)
            Main.mnsListsMaterialsList.PerformClick()
            ' List, Add dialog, then the list again.
            Assert.Equal(3, Answerer.Seen.Count)
        End Using
        Dim Stored As Dictionary(Of String, String) = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)
        ' A material added and deleted in the same session is not left in the file.
        Assert.Equal("Ethanol;Hydrochloric acid;Water", String.Join(";", Stored.Keys.OrderBy(Function(Name) Name)))
    End Sub

    <Fact>
    Public Sub ReplaceRenamesTheEditedMaterial()
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim List As MatListForm = CType(Dialog, MatListForm)
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Hydrochloric acid")
                                                 ' Expected 3, the place of Hydrochloric acid in the
                                                 ' order MakeMatList inserted the seeded rows; the
                                                 ' test expects selecting a row to set this key.
                                                 Assert.Equal(3L, GlobalModule.PrimaryKeyValue)
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Water")
                                                 ' Edit opens the Add dialog for Water; OK runs once
                                                 ' that dialog closes.
                                                 List.cmdEdit.PerformClick()
                                                 List.cmdOK.PerformClick()
                                             End Sub,
                                             Sub(Dialog)
                                                 Dim Edit As AddToMatListForm = CType(Dialog, AddToMatListForm)
                                                 ' Each name box is focused before typing and focus
                                                 ' moved on with messages pumped, so leave handling
                                                 ' runs before Refresh and Replace.
                                                 Edit.txtReaProName.Focus()
                                                 Edit.txtReaProName.Text = "Dihydrogen oxide"
                                                 Edit.txtAlphaName.Focus()
                                                 Edit.txtAlphaName.Text = "Dihydrogen oxide"
                                                 Edit.txtBP.Focus()
                                                 Application.DoEvents()
                                                 Edit.cmdRefreshDisplay.PerformClick()
                                                 Edit.cmdReplace.PerformClick()
                                             End Sub)
            Main.mnsListsMaterialsList.PerformClick()
            Assert.Equal(2, Answerer.Seen.Count)
        End Using
        ' Replace is expected to leave AddToMatListCancel False.
        Assert.False(GlobalModule.AddToMatListCancel)
        Dim Stored As Dictionary(Of String, String) = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)
        ' Still three rows: Water's row is renamed and keeps its density of 1 instead of a new row
        ' being added.
        Assert.Equal("1", Stored("Dihydrogen oxide"))
        Assert.Equal(3, Stored.Count)
    End Sub

    <Fact>
    Public Sub FirstMaterialIsAddedToTheShippedEmptyList()
        ' Starts from the shipped list with nothing inserted.
        ConfigurationValuesToSave.DefaultDatabaseName = MakeMatList("Empty.cdb")
        Dim Selected As String = ""
        ' Five answers in turn: Add on the list, No on the first Add dialog so nothing is saved,
        ' Add again, AddPropanol, then the list's selected text is read before OK.
        Using Answerer As New DialogAnswerer(DialogAnswerer.Click("cmdAdd"), DialogAnswerer.Click("cmdNo"), DialogAnswerer.Click("cmdAdd"), AddPropanol,
                                             Sub(Dialog)
                                                 Selected = CType(Dialog, MatListForm).lstMatList.Text
                                                 DialogAnswerer.Click("cmdOK")(Dialog)
                                             End Sub)
            Main.mnsListsMaterialsList.PerformClick()
            Assert.Equal(5, Answerer.Seen.Count)
        End Using
        ' After adding, the new material is the selected entry, shown by its alphabetic name.
        Assert.Equal("Propanol, 2-", Selected)
        Assert.Equal("0.786", ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)("2-Propanol"))
    End Sub

    <Fact>
    Public Sub EditShowsAndKeepsTheSelectedRecordsFormula()
        ' The RichTextBox only turns "C2H6O" into RTF for the formula column; it is reused below
        ' to turn the stored RTF back into text.
        Dim Formula As New RichTextBox With {.Text = "C2H6O"}
        ConfigurationValuesToSave.DefaultDatabaseName = MakeMatList("Formula.cdb", {"Ethanol", "0.789", 0, 78.5, 760, Formula.Rtf}, {"Water", "1", 0, 100, 760})
        Dim Shown As String = ""
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim List As MatListForm = CType(Dialog, MatListForm)
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Ethanol")
                                                 List.cmdEdit.PerformClick()
                                                 List.cmdOK.PerformClick()
                                             End Sub,
                                             Sub(Dialog)
                                                 Dim Edit As AddToMatListForm = CType(Dialog, AddToMatListForm)
                                                 ' The Edit dialog must show the stored formula;
                                                 ' TrimEnd drops any trailing line break left by the
                                                 ' RTF round trip.
                                                 Shown = Edit.stbMoleFormula.Text
                                                 Edit.txtBP.Focus()
                                                 Edit.txtBP.Text = "78.25"
                                                 ' Only the boiling point changes; Yes saves it.
                                                 Edit.cmdYes.PerformClick()
                                             End Sub)
            Main.mnsListsMaterialsList.PerformClick()
        End Using
        Assert.Equal("C2H6O", Shown.TrimEnd())
        ' The formula column must still hold RTF whose text is C2H6O after the save.
        Formula.Rtf = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName, "Emp FormulaRTF")("Ethanol")
        Assert.Equal("C2H6O", Formula.Text.TrimEnd())
        Assert.Equal("78.25", ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName, "Boiling Point")("Ethanol"))
    End Sub

    <Fact>
    Public Sub EditOfTheItemSelectedAsTheListOpensKeepsItsAlphabeticName()
        ' Toluene is inserted first, yet the test expects Acetone as the item selected when the
        ' list opens, whose Edit is clicked without choosing a row.
        ConfigurationValuesToSave.DefaultDatabaseName = MakeMatList("First.cdb", {"Toluene", "0.867", 0, 110.5, 760}, {"Acetone", "0.791", 0, 56, 760})
        Dim Shown As String = ""
        Using Answerer As New DialogAnswerer(DialogAnswerer.Click("cmdEdit"),
                                             Sub(Dialog)
                                                 Dim Edit As AddToMatListForm = CType(Dialog, AddToMatListForm)
                                                 Shown = Edit.txtAlphaName.Text
                                                 Edit.txtBP.Focus()
                                                 Edit.txtBP.Text = "56.5"
                                                 Edit.cmdYes.PerformClick()
                                             End Sub, DialogAnswerer.Click("cmdOK"))
            Main.mnsListsMaterialsList.PerformClick()
            ' List, Edit dialog, then the list again for OK.
            Assert.Equal(3, Answerer.Seen.Count)
        End Using
        Assert.Equal("Acetone", Shown)
        ' The save keeps Acetone's alphabetic name rather than changing it.
        Assert.Equal("Acetone", ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName, "Alpha Reactant Name")("Acetone"))
    End Sub

    <Fact>
    Public Sub AFileThatIsNoMaterialsListLeavesNoListSelected()
        Dim NotAList As String = Path.Combine(Folder, "notalist.cdb")
        ' A plain text file under a .cdb name, not a database.
        File.WriteAllText(NotAList, "not a materials list")
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 ' The only answer fills the open dialog's editable
                                                 ' combo box and clicks its Open button; the answerer
                                                 ' closes the next two modal forms unanswered, making
                                                 ' three captions.
                                                 Dialog.Controls.OfType(Of ComboBox).First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = NotAList
                                                 Dialog.Controls.OfType(Of Button).First(Function(Open) Open.Text = "Open").PerformClick()
                                             End Sub)
            Main.mnsFileOpenMatList.PerformClick()
            Main.mnsListsDensityList.PerformClick()
            Assert.Equal(3, Answerer.Seen.Count)
        End Using
        ' The default list name is expected to read "No Database Selected", no longer the seeded
        ' Main.cdb.
        Assert.Equal("No Database Selected", ConfigurationValuesToSave.DefaultDatabaseName)
    End Sub

    <Fact>
    Public Sub ImportAddsNewNamesAndOverwritesAKnownOneWhenAnsweredYes()
        Dim ImportFile As String = MakeMatList("Import.cdb", {"Water", "0.998", 0, 100, 760}, {"Methanol", "0.79", 0, 64.7, 760})
        ' Sets the file to import, raises the list form's import event and then runs
        ' ImportMaterialsList, all while the modal list form is open.
        Dim Import As Action(Of Form) = Sub(Dialog)
                                            GlobalModule.ImportDBName = ImportFile
                                            CType(Dialog, MatListForm).FormRaiseImportMatListClickEvent()
                                            ImportMaterialsList()
                                        End Sub
        ' Water, already known, gets a prompt answered Yes to overwrite it; Methanol is new; OK
        ' then closes the list.
        Using Answerer As New DialogAnswerer(Import, DialogAnswerer.Click("cmdYes"), DialogAnswerer.Click("cmdOK"))
            Main.mnsListsMaterialsList.PerformClick()
        End Using
        Dim Stored As Dictionary(Of String, String) = ReadMatList(ConfigurationValuesToSave.DefaultDatabaseName)
        Assert.Equal("0.998", Stored("Water"))
        Assert.Equal("0.79", Stored("Methanol"))
        ' Three seeded rows plus Methanol; Water holds the imported 0.998.
        Assert.Equal(4, Stored.Count)
    End Sub

    <Fact>
    Public Sub DensityListShowsDensitiesAndConvertsWeightToVolume()
        Dim Listed As Integer, Volume As String = ""
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim Density As DensityList = CType(Dialog, DensityList)
                                                 ' Two of the three seeded materials are expected
                                                 ' listed; the entry at index 0 is Ethanol, density
                                                 ' 0.8.
                                                 Listed = Density.lstCompoundDensityList.Items.Count
                                                 Density.lstCompoundDensityList.SelectedIndex = 0
                                                 Density.txtWeight.Focus()
                                                 ' "20 g" is read as 20 despite the unit, giving 20 /
                                                 ' 0.8 = 25; then 10 / 0.8 = 12.5.
                                                 Density.txtWeight.Text = "20 g"
                                                 Density.cmdCalc.PerformClick()
                                                 Volume = Density.txtVolume.Text
                                                 Density.txtWeight.Text = "10"
                                                 Density.cmdCalc.PerformClick()
                                                 Volume &= "," & Density.txtVolume.Text
                                                 ' With both copy boxes checked, OK is expected to
                                                 ' put 10 in the main form's grams box and 12.5 in
                                                 ' its milliliters box and to keep the volume choice
                                                 ' in the configuration.
                                                 Density.chkCopyToWeight.Checked = True
                                                 Density.chkCopyToVolume.Checked = True
                                                 Density.cmdOK.PerformClick()
                                             End Sub)
            Main.mnsListsDensityList.PerformClick()
        End Using
        Assert.Equal(2, Listed)
        Assert.Equal("25,12.5", Volume)
        Assert.Equal("10", Main.txtWeightGrams.Text)
        Assert.Equal("12.5", Main.txtVolumeMilliliters.Text)
        Assert.True(ConfigurationValuesToSave.IsCopyValueToVolume)
    End Sub

    <Fact>
    Public Sub ChosenMaterialIsCopiedToTheBoilingPointBoxes()
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim List As MatListForm = CType(Dialog, MatListForm)
                                                 ' Copy to °C with Ethanol chosen is expected to
                                                 ' switch the main form to the boiling point tab with
                                                 ' 78.4 and 760 in its boxes.
                                                 List.lstMatList.SelectedIndex = List.lstMatList.FindStringExact("Ethanol")
                                                 List.chkCopyToDegC.Checked = True
                                                 List.cmdOK.PerformClick()
                                             End Sub)
            Main.mnsListsMaterialsList.PerformClick()
        End Using
        Assert.Same(Main.tbPressTempBP, Main.tbcConversions.SelectedTab)
        ' Compared as a number to three decimals rather than as text.
        Assert.Equal(78.4, Val(Main.txtBPatPressure.Text), 3)
        Assert.Equal("760", Main.txtBPPressure.Text)
    End Sub

End Class

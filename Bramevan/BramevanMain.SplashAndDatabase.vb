Imports System.Data.OleDb
Imports System.IO
Imports MaterialsList

Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

#Region "Splash, About and closing"
    ''' <summary>
    ''' At start (True) the timed splash, which closes itself; from Help > About (False) the same
    ''' form as a modal About box with OK and Register.
    ''' </summary>
    Private Sub SplashScreenControl(ByVal AtStart As Boolean)
        Dim Splash As New SplashScreenClass
        With Splash
            .ApplicationName = "BRAMEVAN"
            .ApplicationText = "Unit conversions and boiling points at reduced pressure"
            .CopyrightString = "2008"
            .VersionNumber = My.Application.Info.Version.ToString
            .AppIcon = Me.Icon.ToBitmap()
            .UserName = ConfigurationValuesToSave.UserName
            .SerialNumber = ConfigurationValuesToSave.SerialNumber
            .TimeSplashScreen = AtStart
            .ShowFormAsDialog = Not AtStart
            .ShowSplashScreen()
        End With
    End Sub

    ''' <summary>
    ''' Closes the main window, which saves the configuration and ends the program.
    ''' </summary>
    Private Sub CloseApplication()
        Me.Close()
    End Sub
#End Region

#Region "Materials-list database"
    ''' <summary>
    ''' The materials list that the Lists menu shows; MainFormUseListClick hands on its import
    ''' requests.
    ''' </summary>
    Private WithEvents MatListClass As MaterialsListClass

    Private Sub CommonFileDialogSettings(ByVal dlgOpenDatabase As OpenFileDialog)
        dlgOpenDatabase.DefaultExt = "cdb"
        dlgOpenDatabase.CheckFileExists = True
        dlgOpenDatabase.CheckPathExists = True
        dlgOpenDatabase.AddExtension = True
        dlgOpenDatabase.Filter = "CIARA Database Files (*.cdb)|*.cdb"
        dlgOpenDatabase.ValidateNames = True
        dlgOpenDatabase.Title = "Open a CIARA Database"
        If File.Exists(CurrentDatabaseName) Then
            dlgOpenDatabase.InitialDirectory = Path.GetDirectoryName(CurrentDatabaseName)
        Else
            dlgOpenDatabase.InitialDirectory = Application.StartupPath
        End If
    End Sub

    Private Function MatListConnectionString(ByVal DatabaseName As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & DatabaseName & """"
    End Function

    ''' <summary>
    ''' MainDatabase points cnOleDbMatList, the connection of daOleDbMatList's commands, at
    ''' CurrentDatabaseName, showing OpeningDataBase meanwhile; a file that cannot be opened says
    ''' so. ImportDatabase fills the materials list's ImportDataset from its ImportMatListDBName.
    ''' </summary>
    Private Sub OpenDatabaseFile(ByVal Purpose As OpenDBPurposeTypes)
        If Purpose = OpenDBPurposeTypes.MainDatabase Then
            Dim WaitForm As New OpeningDataBase
            WaitForm.TopPosition = Me.Top + (Me.Height - WaitForm.Height) \ 2
            WaitForm.Show(Me)
            WaitForm.Refresh()
            Try
                cnOleDbMatList.ConnectionString = MatListConnectionString(CurrentDatabaseName)
                cnOleDbMatList.Open()
                OleDbSelectCommand1.ExecuteReader().Close()
            Catch ex As Exception
                MatListDBOpen = False
                ConfigurationValuesToSave.DefaultDatabaseName = "No Database Selected"
                MessageBox.Show("The materials list " & CurrentDatabaseName & " cannot be opened." & vbCrLf & ex.Message, _
                "BRAMEVAN Materials List", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Finally
                cnOleDbMatList.Close()
                WaitForm.Close()
            End Try
        Else
            Dim ImportCommand As New OleDbCommand With {.CommandText = OleDbSelectCommand1.CommandText}
            ImportCommand.Connection = New OleDbConnection With {.ConnectionString = MatListConnectionString(MatListClass.ImportMatListDBName)}
            Dim ImportAdapter As New OleDbDataAdapter With {.SelectCommand = ImportCommand}
            Dim ImportData As New DataSet
            ImportAdapter.Fill(ImportData, "Materials List")
            MatListClass.ImportDataset = ImportData
        End If
    End Sub

    Private Sub CloseDatabaseFile()
        cnOleDbMatList.Close()
        MatListDBOpen = False
    End Sub

    ''' <summary>
    ''' Shows the materials-list dialog with the filled list, unfiltered and with this program's
    ''' set of options; writes a changed list back to the database, and on OK with the copy box
    ''' checked copies the chosen material's boiling point and pressure to the Temp/Pres/BP tab.
    ''' </summary>
    Private Sub MainFormUseListClick(ByVal MatListData As DataSet, ByVal AddToList As Boolean)
        MatListClass = New MaterialsListClass
        With MatListClass
            .DatasetList = MatListData
            .IsMatListFiltered = False
            .UseCalcacoPropertiesSet = True
            .IsCopyValuesToTempPressBP_Checked = ConfigurationValuesToSave.IsCopyValuesToTempPressBP
            .ImportDBNameInitialDirectory = Path.GetDirectoryName(CurrentDatabaseName)
            .UpdateMatListData = False
            .ShowForm(New MaterialsListClass.ReaProMatListStructure, AddToList)

            If .UpdateMatListData Then daOleDbMatList.Update(MatListData, "Materials List")
            ConfigurationValuesToSave.IsCopyValuesToTempPressBP = .IsCopyValuesToTempPressBP_Checked
            If .MatListFormDialogResult = DialogResult.OK AndAlso .IsCopyValuesToTempPressBP_Checked Then
                tbcConversions.SelectedTab = tbPressTempBP
                txtBPatPressure.Text = CStr(.BoilingPoint)
                txtBPPressure.Text = CStr(.Pressure)
            End If
        End With
    End Sub

    Private Sub MatListClass_OpenImportMatListDBFile() Handles MatListClass.OpenImportMatListDBFile
        OpenDatabaseFile(OpenDBPurposeTypes.ImportDatabase)
    End Sub
#End Region

End Class

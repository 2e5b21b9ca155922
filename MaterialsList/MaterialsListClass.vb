' Wraps a modal materials-list form so callers can configure it, show it and read results back
' through properties. Most properties mirror a private field into a matching variable outside the
' class, and each getter reloads its field from that variable first, so values set by the form
' while it is open show up here. The caller sets the configuration properties, then calls
' ShowForm, which blocks until the dialog closes. After that the read-only result properties
' return what the form left behind. Clicks on the form's import button are relayed out as a class
' event.
Imports System.Data
Imports System.Windows.Forms

Public Class MaterialsListClass

    ''' <summary>
    ''' Record handed to ShowForm to seed the form; molecular weight and densities are held as text,
    ''' with ManualMW and DensConWt as a flag and an integer code.
    ''' </summary>
    Public Structure ReaProMatListStructure
        Dim Name As String
        Dim MolFormula As String
        Dim MolWeight As String
        Dim Density As String
        Dim DensOfSol As String
        Dim MiscInfo As String
        Dim ManualMW As Boolean
        Dim DensConWt As Integer
    End Structure
    
    Private m_DatasetList As DataSet
    ''' <summary>
    ''' Works the other way from the other mirrored properties: the getter pushes the private field
    ''' out to MatListDataSet, so the outside variable is overwritten with the last value set here.
    ''' </summary>
    Public Property DatasetList() As DataSet
        Get
            MatListDataSet = m_DatasetList
            Return m_DatasetList
        End Get
        Set(ByVal Value As DataSet)
            m_DatasetList = Value
            MatListDataSet = Value
        End Set
    End Property

    Private m_ImportDataset As DataSet
    ''' <summary>
    ''' Unlike DatasetList, this getter reloads from ImportMatListDataset, so a dataset the form
    ''' loads is returned here.
    ''' </summary>
    Public Property ImportDataset() As DataSet
        Get
            m_ImportDataset = ImportMatListDataset
            Return m_ImportDataset
        End Get
        Set(ByVal Value As DataSet)
            m_ImportDataset = Value
            ImportMatListDataset = Value
        End Set
    End Property

    Private m_ImportMatListDBName As String
    Public Property ImportMatListDBName() As String
        Get
            m_ImportMatListDBName = ImportDBName
            Return m_ImportMatListDBName
        End Get
        Set(ByVal Value As String)
            m_ImportMatListDBName = Value
            ImportDBName = Value
        End Set
    End Property

    Private m_ImportDBNameInitialDirectory As String
    Public Property ImportDBNameInitialDirectory() As String
        Get
            m_ImportDBNameInitialDirectory = ImportDBNInitialDirectory
            Return m_ImportDBNameInitialDirectory
        End Get
        Set(ByVal Value As String)
            m_ImportDBNameInitialDirectory = Value
            ImportDBNInitialDirectory = Value
        End Set
    End Property

    Private m_IsMatListFiltered As Boolean
    ''' <summary>
    ''' Reads the live filter flag, so after the dialog closes it reflects what the form left set,
    ''' not necessarily what the caller assigned.
    ''' </summary>
    Public Property IsMatListFiltered() As Boolean
        Get
            m_IsMatListFiltered = MatListFiltered
            Return m_IsMatListFiltered
        End Get
        Set(ByVal Value As Boolean)
            m_IsMatListFiltered = Value
            MatListFiltered = Value
        End Set
    End Property

    Private m_FilteredDataView As DataView
    Public Property FilteredDataView() As DataView
        Get
            m_FilteredDataView = FilteredMatListDataView
            Return m_FilteredDataView
        End Get
        Set(ByVal Value As DataView)
            m_FilteredDataView = Value
            FilteredMatListDataView = Value
        End Set
    End Property

    ''' <summary>
    ''' The four visibility and layout properties below start with these defaults, and their getters
    ''' return only the private field, never the outside variable.
    ''' </summary>
    Private m_IsCopyValuesToTemp_Pres_BP_Visible As Boolean = False
    Public Property IsCopyValuesToTemp_Pres_BP_Visible() As Boolean
        Get
            Return m_IsCopyValuesToTemp_Pres_BP_Visible
        End Get
        Set(ByVal Value As Boolean)
            m_IsCopyValuesToTemp_Pres_BP_Visible = Value
            IsCopyValuesToTemp_Pres_BPChkBoxVisible = Value
        End Set
    End Property

    Private m_IsAddToReactant_ProductVisible As Boolean = True
    Public Property IsAddToReactant_ProductVisible() As Boolean
        Get
            Return m_IsAddToReactant_ProductVisible
        End Get
        Set(ByVal Value As Boolean)
            m_IsAddToReactant_ProductVisible = Value
            IsAddToReactant_ProductLabel_TextBox_ButtonsVisible = Value
        End Set
    End Property

    Private m_IsViewListAllVisible As Boolean = True
    Public Property IsViewListAllVisible() As Boolean
        Get
            Return m_IsViewListAllVisible
        End Get
        Set(ByVal Value As Boolean)
            m_IsViewListAllVisible = Value
            IsViewListAllButtonVisible = Value
        End Set
    End Property

    Private m_MoveOK_ButtonDown As Boolean = False
    Public Property MoveOK_ButtonDown() As Boolean
        Get
            Return m_MoveOK_ButtonDown
        End Get
        Set(ByVal Value As Boolean)
            m_MoveOK_ButtonDown = Value
            Move_OK_ButtonDown = Value
        End Set
    End Property

    Private m_UseCalcacoPropertiesSet As Boolean = False
    ''' <summary>
    ''' Setting True also forces a fixed layout: OK button moved down, view-all button hidden,
    ''' add-to-reactant controls hidden and copy checkbox shown. It overwrites any earlier values of
    ''' those four properties, so set them after this one if they must differ.
    ''' </summary>
    Public Property UseCalcacoPropertiesSet() As Boolean
        Get
            Return m_UseCalcacoPropertiesSet
        End Get
        Set(ByVal Value As Boolean)
            m_UseCalcacoPropertiesSet = Value
            CalcacoPropertiesSet = Value
            ' Setting False only clears CalcacoPropertiesSet; the four layout flags keep whatever
            ' they already held.
            If Value = True Then
                m_MoveOK_ButtonDown = True
                Move_OK_ButtonDown = True
                m_IsViewListAllVisible = False
                IsViewListAllButtonVisible = False
                m_IsAddToReactant_ProductVisible = False
                IsAddToReactant_ProductLabel_TextBox_ButtonsVisible = False
                m_IsCopyValuesToTemp_Pres_BP_Visible = True
                IsCopyValuesToTemp_Pres_BPChkBoxVisible = True
            End If
        End Set
    End Property

    Private m_IsCopyValuesToTempPressBP_Checked As Boolean
    ''' <summary>
    ''' Reads the checkbox state the form stored, so it is meaningful after ShowForm returns.
    ''' </summary>
    Public Property IsCopyValuesToTempPressBP_Checked() As Boolean
        Get
            m_IsCopyValuesToTempPressBP_Checked = IsCopyValuesToTempPressBP_CheckedProp
            Return m_IsCopyValuesToTempPressBP_Checked
        End Get
        Set(ByVal Value As Boolean)
            m_IsCopyValuesToTempPressBP_Checked = Value
            IsCopyValuesToTempPressBP_CheckedProp = Value
        End Set
    End Property

    ''' <summary>
    ''' Has no backing field; it returns the dialog result the form stored, which is only meaningful
    ''' after ShowForm has returned.
    ''' </summary>
    Public ReadOnly Property MatListFormDialogResult() As DialogResult
        Get
            Return MatListFormDialogResultGlobal
        End Get
    End Property

    Private m_ReaProName As String
    ''' <summary>
    ''' This and the read-only properties below reload from the form's result variables on every
    ''' read, so read them after the dialog closes.
    ''' </summary>
    Public ReadOnly Property ReaProName() As String
        Get
            m_ReaProName = ReaProNameProp
            Return m_ReaProName
        End Get
    End Property

    Private m_EmpFormulaRTF As String
    Public ReadOnly Property EmpFormulaRTF() As String
        Get
            m_EmpFormulaRTF = EmpFormulaRTFProp
            Return m_EmpFormulaRTF
        End Get
    End Property

    Private m_Density As String
    Public ReadOnly Property Density() As String
        Get
            m_Density = DensityProp
            Return m_Density
        End Get
    End Property

    Private m_DensConcWt As Integer
    Public ReadOnly Property DensConcWt() As Integer
        Get
            m_DensConcWt = DensConcWtProp
            Return m_DensConcWt
        End Get
    End Property

    Private m_DensOfSol As String
    Public ReadOnly Property DensOfSol() As String
        Get
            m_DensOfSol = DensOfSolProp
            Return m_DensOfSol
        End Get
    End Property

    Private m_CurrentReaProNumber As Integer
    ''' <summary>
    ''' The setter writes the outside variable before the field; the getter re-reads that variable,
    ''' so the value returned can differ from the last one assigned.
    ''' </summary>
    Public Property CurrentReaProNumber() As Integer
        Get
            m_CurrentReaProNumber = CurrentReaProNumberProp
            Return m_CurrentReaProNumber
        End Get
        Set(ByVal Value As Integer)
            CurrentReaProNumberProp = Value
            m_CurrentReaProNumber = Value
        End Set
    End Property

    Private m_TotalNoOfReaPro As Integer
    ''' <summary>
    ''' Write-only, so the count can be passed in but never read back through this class.
    ''' </summary>
    Public WriteOnly Property TotalNoOfReaPro() As Integer
        Set(ByVal value As Integer)
            TotalNoOfReaProProp = value
            m_TotalNoOfReaPro = value
        End Set
    End Property

    Private m_ManualMW As Boolean
    Public ReadOnly Property ManualMW() As Boolean
        Get
            m_ManualMW = ManualMWProp
            Return m_ManualMW
        End Get
    End Property

    Private m_MoleWt As Single
    Public ReadOnly Property MoleWt() As Single
        Get
            m_MoleWt = MoleWtProp
            Return m_MoleWt
        End Get
    End Property

    Private m_BoilingPoint As Single
    Public ReadOnly Property BoilingPoint() As Single
        Get
            m_BoilingPoint = BPProp
            Return m_BoilingPoint
        End Get
    End Property

    Private m_Pressure As Single
    Public ReadOnly Property Pressure() As Single
        Get
            m_Pressure = PressProp
            Return m_Pressure
        End Get
    End Property

    Private m_UpdateMatListData As Boolean
    ''' <summary>
    ''' The form can set MatListDataChanged while open, so the caller can check this after ShowForm
    ''' to see whether the list data was changed.
    ''' </summary>
    Public Property UpdateMatListData() As Boolean
        Get
            m_UpdateMatListData = MatListDataChanged
            Return m_UpdateMatListData
        End Get
        Set(ByVal Value As Boolean)
            m_UpdateMatListData = Value
            MatListDataChanged = Value
        End Set
    End Property

    ''' <summary>
    ''' ShowForm's parameter has the same name and shadows this field, so ShowForm never writes to
    ''' it.
    ''' </summary>
    Public ReaProMatListData As ReaProMatListStructure

    ''' <summary>
    ''' Created once with the wrapper, so every ShowForm call reuses the same form instance and the
    ''' same event subscription.
    ''' </summary>
    Public WithEvents NewMatListForm As New MatListForm
    ''' <summary>
    ''' Stores the seed record, the form reference and the add flag before ShowDialog, so the form
    ''' can read them while it loads. The call blocks until the form closes.
    ''' </summary>
    Public Sub ShowForm(ByVal ReaProMatListData As ReaProMatListStructure, Optional ByVal AddToList As Boolean = False)
        GlobalReaProMatListData = ReaProMatListData
        GlobalMatListForm = NewMatListForm 'Used to open DBfiles
        AddToMatListGlobal = AddToList
        NewMatListForm.ShowDialog()
    End Sub

    Public Event OpenImportMatListDBFile()

    ''' <summary>
    ''' Relays the form's import-button click as OpenImportMatListDBFile, so callers subscribe to
    ''' this class and not to the form.
    ''' </summary>
    Private Sub ClassRaiseImportMatListClickEvent() Handles NewMatListForm.ImportMatListButtonClick
        RaiseEvent OpenImportMatListDBFile()
    End Sub
End Class

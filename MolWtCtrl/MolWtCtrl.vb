''' <summary>
''' Parses a typed chemical formula into atom tokens, sums their atomic weights, and keeps a
''' per-token list of symbols, subscripts and weight percentages. Assigning MolecularFormula runs
''' CalcMolecularWeight, which stores the total, fills the arrays and rewrites the stored formula
''' into its normalized spelling. Lowercase letter pairs that can be one symbol or two are resolved
''' by the public m_xx fields. ShowAAForm copies those fields into the SetAmbiguousAtoms dialog and
''' reads them back after it closes. Each pair resolved from a lowercase first letter raises a flag
''' and appends a sentence of explanation. Both pile up across calculations until MFAmbiguity and
''' AAInterpretationString are read, and reading them also clears them.
''' </summary>
Public Class MolWtCtrl
    ''' <summary>
    ''' The two ways to read a lowercase letter pair such as "co". BothCaps splits it into two
    ''' one-letter symbols (C and O), and UpperLower reads it as one two-letter symbol (Co).
    ''' CalcMolecularWeight only tests for BothCaps, so any other value behaves as UpperLower there.
    ''' The dialog's op_xx1 and op_xx2 buttons stand for BothCaps and UpperLower respectively.
    ''' </summary>
    Public Enum AAType
        BothCaps = 1
        UpperLower = 2
    End Enum
    ''' <summary>
    ''' Formula text last assigned. After assignment it holds the spelling CalcMolecularWeight wrote
    ''' back through its ByRef parameter, which is not necessarily what the caller passed.
    ''' </summary>
    Private m_MolecularFormula As String
    ''' <summary>
    ''' Total from the last calculation made through the MolecularFormula setter. It is 0.1 when
    ''' that calculation stopped on a leading digit or an unreadable character.
    ''' </summary>
    Private m_MolecularWeight As Double
    Private m_UseDefaultAAPairs As Boolean
    ''' <summary>
    ''' Counts atom tokens, not distinct elements: "CH3CH3" gives four entries (C, H, C, H), because
    ''' repeated symbols are never merged.
    ''' </summary>
    Private m_NoOfAtoms As Integer
    ''' <summary>
    ''' These three arrays run in step by index, from 0 to NoOfAtoms - 1, giving the symbol,
    ''' subscript and percent of total weight for each token. They have 31 slots, like the local
    ''' arrays in CalcMolecularWeight, which replaces them wholesale on each completed parse. A
    ''' formula with more tokens than that, or with a subscript after the 31st token, indexes past
    ''' the bounds and raises an exception.
    ''' </summary>
    Private m_AtomWtPercent(30) As Single
    Private m_AtomSubscript(30) As Integer
    Private m_Atom(30) As String
    ''' <summary>
    ''' Staging copies for the two read-and-clear getters below. The live values are
    ''' blMolFormulaAmbiguity and strAmbAtomsInterpretation.
    ''' </summary>
    Private m_MFAmbiguity As Boolean
    Private m_AAInterpretationString As String
    ''' <summary>
    ''' One field per lowercase letter pair that CalcMolecularWeight can read either as one
    ''' two-letter symbol or as two one-letter symbols, named after that pair. The initial values
    ''' here are repeated in SetAmbiguousAtomsToDefault, so changing a default means changing it in
    ''' both places. Because the fields are public, they can be set directly without the dialog, and
    ''' the next calculation uses them at once.
    ''' </summary>
    Public m_bi As AAType = AAType.UpperLower
    Public m_bk As AAType = AAType.BothCaps
    Public m_cd As AAType = AAType.BothCaps
    Public m_cf As AAType = AAType.BothCaps
    Public m_co As AAType = AAType.BothCaps
    Public m_cs As AAType = AAType.UpperLower
    Public m_cu As AAType = AAType.UpperLower
    Public m_dy As AAType = AAType.UpperLower
    Public m_hf As AAType = AAType.BothCaps
    Public m_ho As AAType = AAType.BothCaps
    Public m_in As AAType = AAType.BothCaps
    Public m_nb As AAType = AAType.BothCaps
    Public m_nd As AAType = AAType.BothCaps
    Public m_ni As AAType = AAType.BothCaps
    Public m_no As AAType = AAType.BothCaps
    Public m_np As AAType = AAType.BothCaps
    Public m_os As AAType = AAType.BothCaps
    Public m_pb As AAType = AAType.BothCaps
    Public m_pd As AAType = AAType.UpperLower
    Public m_po As AAType = AAType.BothCaps
    Public m_pt As AAType = AAType.UpperLower
    Public m_pu As AAType = AAType.UpperLower
    Public m_sb As AAType = AAType.UpperLower
    Public m_sc As AAType = AAType.BothCaps
    Public m_si As AAType = AAType.UpperLower
    Public m_sn As AAType = AAType.UpperLower
    Public m_tb As AAType = AAType.BothCaps
    Public m_tc As AAType = AAType.BothCaps
    Public m_th As AAType = AAType.BothCaps
    Public m_ti As AAType = AAType.UpperLower
    Public m_yb As AAType = AAType.UpperLower
    Public NewProp As Integer
    ''' <summary>
    ''' A single dialog instance is created with the control and reused by every ShowAAForm call, so
    ''' its button states persist between showings. UpdateAAValuesAppToControl overwrites them from
    ''' the fields before each display.
    ''' </summary>
    Private AAForm As SetAmbiguousAtoms = New SetAmbiguousAtoms
    ''' <summary>
    ''' Set by CalcMolecularWeight whenever a lowercase pair is flagged, and never cleared by it.
    ''' Only reading MFAmbiguity resets it, so it reports whether any calculation since the last
    ''' read met a flagged pair.
    ''' </summary>
    Private blMolFormulaAmbiguity As Boolean
    ''' <summary>
    ''' Explanation text with one clause per flagged pair, gathered across all calculations since
    ''' AAInterpretationString was last read. Empty means nothing is pending; CalcMolecularWeight
    ''' tests for that to choose between a capitalized opening and a continuation.
    ''' </summary>
    Private strAmbAtomsInterpretation As String

    Public Property MolecularFormula() As String
        Get
            MolecularFormula = m_MolecularFormula
        End Get

        Set(ByVal Value As String)
            ' The field is passed ByRef to CalcMolecularWeight, so the stored text is replaced by
            ' the normalized spelling: "h2o" becomes "H2O" and "C1" becomes "C". On failure it
            ' becomes the normalized prefix followed by the untouched rest.
            m_MolecularFormula = Value

            ' The weight is recomputed on every assignment, even of unchanged text. When the parse
            ' completes, the atom arrays and NoOfAtoms are refreshed as a side effect.
            m_MolecularWeight = CalcMolecularWeight(m_MolecularFormula)
        End Set
    End Property

    Public ReadOnly Property MolecularWeight() As Double
        Get
            ' Changes only through the MolecularFormula setter. A direct public call to
            ' CalcMolecularWeight refreshes the atom arrays but leaves this value as it was.
            MolecularWeight = m_MolecularWeight
        End Get
    End Property

    Public Property UseDefaultAAPairs() As Boolean
        Get
            UseDefaultAAPairs = m_UseDefaultAAPairs
        End Get

        Set(ByVal Value As Boolean)
            ' When True, every ShowAAForm call first resets all pair settings to their defaults.
            ' That discards choices made in earlier dialogs or set directly on the fields.
            m_UseDefaultAAPairs = Value
        End Set
    End Property

    Public ReadOnly Property NoOfAtoms() As Integer
        Get
            NoOfAtoms = m_NoOfAtoms
        End Get
    End Property

    Public ReadOnly Property AtomWtPercent() As System.Array
        Get
            ' Returns the array itself, typed as System.Array. Each completed calculation assigns
            ' a new array rather than writing into this one, so an array obtained earlier keeps
            ' the older values. Only entries below NoOfAtoms are meaningful.
            AtomWtPercent = m_AtomWtPercent
        End Get
    End Property

    Public ReadOnly Property AtomSubscript() As System.Array
        Get
            ' Integers converted from the subscript text, with 1 where no digits followed the
            ' symbol; "H2O" gives 2 and then 1.
            AtomSubscript = m_AtomSubscript
        End Get
    End Property

    Public ReadOnly Property Atom() As System.Array
        Get
            ' Symbols in normalized capitalization, one per token in formula order. For example,
            ' "co" with m_co = BothCaps gives "C" and then "O".
            Atom = m_Atom
        End Get
    End Property

    Public ReadOnly Property MFAmbiguity() As Boolean
        Get
            ' Reading is destructive: the pending flag is copied out and cleared, so a second read
            ' returns False until another calculation flags a pair. Read it after the calculation
            ' of interest, and before the next one if flags from separate calculations must not
            ' merge.
            m_MFAmbiguity = blMolFormulaAmbiguity
            blMolFormulaAmbiguity = False
            MFAmbiguity = m_MFAmbiguity
        End Get
    End Property

    Public ReadOnly Property AAInterpretationString() As String
        Get
            ' Uses the same read-and-clear pattern as MFAmbiguity. The accumulated text is
            ' returned once and emptied, so the next flagged pair starts a fresh sentence
            ' beginning "The letter combination".
            m_AAInterpretationString = strAmbAtomsInterpretation
            strAmbAtomsInterpretation = ""
            AAInterpretationString = m_AAInterpretationString
        End Get
    End Property

    ''' <summary>
    ''' Puts every pair setting back to the values given in the field declarations. The optional
    ''' parameter shadows the AAForm field, so buttons change only on a form passed in; with no
    ''' argument, only the fields change.
    ''' </summary>
    Public Sub SetAmbiguousAtomsToDefault(Optional ByVal AAForm As SetAmbiguousAtoms = Nothing)
        m_bi = AAType.UpperLower
        m_bk = AAType.BothCaps
        m_cd = AAType.BothCaps
        m_cf = AAType.BothCaps
        m_co = AAType.BothCaps
        m_cs = AAType.UpperLower
        m_cu = AAType.UpperLower
        m_dy = AAType.UpperLower
        m_hf = AAType.BothCaps
        m_ho = AAType.BothCaps
        m_in = AAType.BothCaps
        m_nb = AAType.BothCaps
        m_nd = AAType.BothCaps
        m_ni = AAType.BothCaps
        m_no = AAType.BothCaps
        m_np = AAType.BothCaps
        m_os = AAType.BothCaps
        m_pb = AAType.BothCaps
        m_pd = AAType.UpperLower
        m_po = AAType.BothCaps
        m_pt = AAType.UpperLower
        m_pu = AAType.UpperLower
        m_sb = AAType.UpperLower
        m_sc = AAType.BothCaps
        m_si = AAType.UpperLower
        m_sn = AAType.UpperLower
        m_tb = AAType.BothCaps
        m_tc = AAType.BothCaps
        m_th = AAType.BothCaps
        m_ti = AAType.UpperLower
        m_yb = AAType.UpperLower
        ' The form is optional; when one is given, one button per pair is checked here. ShowAAForm
        ' follows this call with UpdateAAValuesAppToControl, which sets the buttons again from the
        ' fields that were just reset.
        If Not AAForm Is Nothing Then
            With AAForm
                .op_bi2.Checked = True
                .op_bk1.Checked = True
                .op_cd1.Checked = True
                .op_cf1.Checked = True
                .op_cs2.Checked = True
                .op_co1.Checked = True
                .op_cu2.Checked = True
                .op_dy2.Checked = True
                .op_hf1.Checked = True
                .op_ho1.Checked = True
                .op_in1.Checked = True
                .op_nd1.Checked = True
                .op_np1.Checked = True
                .op_ni1.Checked = True
                .op_nb1.Checked = True
                .op_no1.Checked = True
                .op_os1.Checked = True
                .op_pd2.Checked = True
                .op_pt2.Checked = True
                .op_pu2.Checked = True
                .op_po1.Checked = True
                .op_pb2.Checked = True
                .op_sc1.Checked = True
                .op_si2.Checked = True
                .op_sn2.Checked = True
                .op_sb2.Checked = True
                .op_tc1.Checked = True
                .op_tb1.Checked = True
                .op_th1.Checked = True
                .op_ti2.Checked = True
                .op_yb2.Checked = True
            End With
        End If
    End Sub

    Public Sub ShowAAForm()
        ' The order matters. Defaults go into the fields first, then the fields are pushed to the
        ' form, the dialog runs modally, and only after it closes are the buttons read back into
        ' the fields.
        If m_UseDefaultAAPairs = True Then
            SetAmbiguousAtomsToDefault(AAForm)
        End If
        ' Pushes the current field values, defaulted or not, onto the dialog so that it opens
        ' showing the settings in effect.
        UpdateAAValuesAppToControl()
        ' ShowDialog blocks until the dialog closes. Its result is not examined, so the buttons'
        ' state is copied back however the dialog was dismissed.
        AAForm.ShowDialog()
        ' The new settings affect only calculations made after this point; MolecularWeight is not
        ' recomputed here.
        UpdateAAValuesControlToApp()
    End Sub

    ''' <summary>
    ''' Copies each pair field onto the dialog: BothCaps checks op_xx1, and any other value checks
    ''' op_xx2. Each branch only sets one button to True and never sets its partner to False, so any
    ''' unchecking of the partner is left to the form.
    ''' </summary>
    Private Sub UpdateAAValuesAppToControl()
        If m_bi = AAType.BothCaps Then
            AAForm.op_bi1.Checked = True
        Else
            AAForm.op_bi2.Checked = True
        End If
        If m_bk = AAType.BothCaps Then
            AAForm.op_bk1.Checked = True
        Else
            AAForm.op_bk2.Checked = True
        End If
        If m_cd = AAType.BothCaps Then
            AAForm.op_cd1.Checked = True
        Else
            AAForm.op_cd2.Checked = True
        End If
        If m_cf = AAType.BothCaps Then
            AAForm.op_cf1.Checked = True
        Else
            AAForm.op_cf2.Checked = True
        End If
        If m_co = AAType.BothCaps Then
            AAForm.op_co1.Checked = True
        Else
            AAForm.op_co2.Checked = True
        End If
        If m_cs = AAType.BothCaps Then
            AAForm.op_cs1.Checked = True
        Else
            AAForm.op_cs2.Checked = True
        End If
        If m_cu = AAType.BothCaps Then
            AAForm.op_cu1.Checked = True
        Else
            AAForm.op_cu2.Checked = True
        End If
        If m_dy = AAType.BothCaps Then
            AAForm.op_dy1.Checked = True
        Else
            AAForm.op_dy2.Checked = True
        End If
        If m_hf = AAType.BothCaps Then
            AAForm.op_hf1.Checked = True
        Else
            AAForm.op_hf2.Checked = True
        End If
        If m_ho = AAType.BothCaps Then
            AAForm.op_ho1.Checked = True
        Else
            AAForm.op_ho2.Checked = True
        End If
        If m_in = AAType.BothCaps Then
            AAForm.op_in1.Checked = True
        Else
            AAForm.op_in2.Checked = True
        End If
        If m_nb = AAType.BothCaps Then
            AAForm.op_nb1.Checked = True
        Else
            AAForm.op_nb2.Checked = True
        End If
        If m_nd = AAType.BothCaps Then
            AAForm.op_nd1.Checked = True
        Else
            AAForm.op_nd2.Checked = True
        End If
        If m_ni = AAType.BothCaps Then
            AAForm.op_ni1.Checked = True
        Else
            AAForm.op_ni2.Checked = True
        End If
        If m_no = AAType.BothCaps Then
            AAForm.op_no1.Checked = True
        Else
            AAForm.op_no2.Checked = True
        End If
        If m_np = AAType.BothCaps Then
            AAForm.op_np1.Checked = True
        Else
            AAForm.op_np2.Checked = True
        End If
        If m_os = AAType.BothCaps Then
            AAForm.op_os1.Checked = True
        Else
            AAForm.op_os2.Checked = True
        End If
        If m_pb = AAType.BothCaps Then
            AAForm.op_pb1.Checked = True
        Else
            AAForm.op_pb2.Checked = True
        End If
        If m_pd = AAType.BothCaps Then
            AAForm.op_pd1.Checked = True
        Else
            AAForm.op_pd2.Checked = True
        End If
        If m_po = AAType.BothCaps Then
            AAForm.op_po1.Checked = True
        Else
            AAForm.op_po2.Checked = True
        End If
        If m_pt = AAType.BothCaps Then
            AAForm.op_pt1.Checked = True
        Else
            AAForm.op_pt2.Checked = True
        End If
        If m_pu = AAType.BothCaps Then
            AAForm.op_pu1.Checked = True
        Else
            AAForm.op_pu2.Checked = True
        End If
        If m_sb = AAType.BothCaps Then
            AAForm.op_sb1.Checked = True
        Else
            AAForm.op_sb2.Checked = True
        End If
        If m_sc = AAType.BothCaps Then
            AAForm.op_sc1.Checked = True
        Else
            AAForm.op_sc2.Checked = True
        End If
        If m_si = AAType.BothCaps Then
            AAForm.op_si1.Checked = True
        Else
            AAForm.op_si2.Checked = True
        End If
        If m_sn = AAType.BothCaps Then
            AAForm.op_sn1.Checked = True
        Else
            AAForm.op_sn2.Checked = True
        End If
        If m_tb = AAType.BothCaps Then
            AAForm.op_tb1.Checked = True
        Else
            AAForm.op_tb2.Checked = True
        End If
        If m_tc = AAType.BothCaps Then
            AAForm.op_tc1.Checked = True
        Else
            AAForm.op_tc2.Checked = True
        End If
        If m_th = AAType.BothCaps Then
            AAForm.op_th1.Checked = True
        Else
            AAForm.op_th2.Checked = True
        End If
        If m_ti = AAType.BothCaps Then
            AAForm.op_ti1.Checked = True
        Else
            AAForm.op_ti2.Checked = True
        End If
        If m_yb = AAType.BothCaps Then
            AAForm.op_yb1.Checked = True
        Else
            AAForm.op_yb2.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The inverse of UpdateAAValuesAppToControl, reading only the op_xx1 button of each pair:
    ''' checked means BothCaps and anything else means UpperLower. The op_xx2 buttons are never
    ''' read, so a pair with neither button checked becomes UpperLower.
    ''' </summary>
    Private Sub UpdateAAValuesControlToApp()
        If AAForm.op_bi1.Checked = True Then
            m_bi = AAType.BothCaps
        Else
            m_bi = AAType.UpperLower
        End If
        If AAForm.op_bk1.Checked = True Then
            m_bk = AAType.BothCaps
        Else
            m_bk = AAType.UpperLower
        End If
        If AAForm.op_cd1.Checked = True Then
            m_cd = AAType.BothCaps
        Else
            m_cd = AAType.UpperLower
        End If
        If AAForm.op_cf1.Checked = True Then
            m_cf = AAType.BothCaps
        Else
            m_cf = AAType.UpperLower
        End If
        If AAForm.op_co1.Checked = True Then
            m_co = AAType.BothCaps
        Else
            m_co = AAType.UpperLower
        End If
        If AAForm.op_cs1.Checked = True Then
            m_cs = AAType.BothCaps
        Else
            m_cs = AAType.UpperLower
        End If
        If AAForm.op_cu1.Checked = True Then
            m_cu = AAType.BothCaps
        Else
            m_cu = AAType.UpperLower
        End If
        If AAForm.op_dy1.Checked = True Then
            m_dy = AAType.BothCaps
        Else
            m_dy = AAType.UpperLower
        End If
        If AAForm.op_hf1.Checked = True Then
            m_hf = AAType.BothCaps
        Else
            m_hf = AAType.UpperLower
        End If
        If AAForm.op_ho1.Checked = True Then
            m_ho = AAType.BothCaps
        Else
            m_ho = AAType.UpperLower
        End If
        If AAForm.op_in1.Checked = True Then
            m_in = AAType.BothCaps
        Else
            m_in = AAType.UpperLower
        End If
        If AAForm.op_nb1.Checked = True Then
            m_nb = AAType.BothCaps
        Else
            m_nb = AAType.UpperLower
        End If
        If AAForm.op_nd1.Checked = True Then
            m_nd = AAType.BothCaps
        Else
            m_nd = AAType.UpperLower
        End If
        If AAForm.op_ni1.Checked = True Then
            m_ni = AAType.BothCaps
        Else
            m_ni = AAType.UpperLower
        End If
        If AAForm.op_no1.Checked = True Then
            m_no = AAType.BothCaps
        Else
            m_no = AAType.UpperLower
        End If
        If AAForm.op_np1.Checked = True Then
            m_np = AAType.BothCaps
        Else
            m_np = AAType.UpperLower
        End If
        If AAForm.op_os1.Checked = True Then
            m_os = AAType.BothCaps
        Else
            m_os = AAType.UpperLower
        End If
        If AAForm.op_pb1.Checked = True Then
            m_pb = AAType.BothCaps
        Else
            m_pb = AAType.UpperLower
        End If
        If AAForm.op_pd1.Checked = True Then
            m_pd = AAType.BothCaps
        Else
            m_pd = AAType.UpperLower
        End If
        If AAForm.op_po1.Checked = True Then
            m_po = AAType.BothCaps
        Else
            m_po = AAType.UpperLower
        End If
        If AAForm.op_pt1.Checked = True Then
            m_pt = AAType.BothCaps
        Else
            m_pt = AAType.UpperLower
        End If
        If AAForm.op_pu1.Checked = True Then
            m_pu = AAType.BothCaps
        Else
            m_pu = AAType.UpperLower
        End If
        If AAForm.op_sb1.Checked = True Then
            m_sb = AAType.BothCaps
        Else
            m_sb = AAType.UpperLower
        End If
        If AAForm.op_sc1.Checked = True Then
            m_sc = AAType.BothCaps
        Else
            m_sc = AAType.UpperLower
        End If
        If AAForm.op_si1.Checked = True Then
            m_si = AAType.BothCaps
        Else
            m_si = AAType.UpperLower
        End If
        If AAForm.op_sn1.Checked = True Then
            m_sn = AAType.BothCaps
        Else
            m_sn = AAType.UpperLower
        End If
        If AAForm.op_tb1.Checked = True Then
            m_tb = AAType.BothCaps
        Else
            m_tb = AAType.UpperLower
        End If
        If AAForm.op_tc1.Checked = True Then
            m_tc = AAType.BothCaps
        Else
            m_tc = AAType.UpperLower
        End If
        If AAForm.op_th1.Checked = True Then
            m_th = AAType.BothCaps
        Else
            m_th = AAType.UpperLower
        End If
        If AAForm.op_ti1.Checked = True Then
            m_ti = AAType.BothCaps
        Else
            m_ti = AAType.UpperLower
        End If
        If AAForm.op_yb1.Checked = True Then
            m_yb = AAType.BothCaps
        Else
            m_yb = AAType.UpperLower
        End If
    End Sub

    ''' <summary>
    ''' Scans the formula left to right, one token per pass. A space is skipped, a letter or letter
    ''' pair becomes an atom symbol whose weight is added once, and a digit run multiplies the
    ''' preceding atom. The ByRef formula is overwritten with normalized text on both success and
    ''' failure, but not on the leading-digit exit. On success the atom arrays and NoOfAtoms are
    ''' replaced and the total is returned; on failure 0.1 is returned and those fields stay as they
    ''' were.
    ''' </summary>
    Public Function CalcMolecularWeight(ByRef strMolecularFormula As String) As Double
        Dim intCount As Integer 'Identifies the ith character of the molecular formula
        Dim strOutputMolFormula As String 'Put in a new string the molecular formula
        Dim strAtom(30) As String 'Store the name of each atom in the molecular formula
        Dim intSubscript(30) As Integer 'Store the subscript of each atom in the molecular formula
        Dim strSubscript As String 'Stores the subscript of each element in the molecular formula
        Dim dblAtomWt As Double 'Stores the atomic weight of each element in the moleculat formula
        Dim dblMolecularWeight As Double 'Stores the molecular weight of the molecular formula
        Dim sngAtomWt(30) As Single 'Stores the atomic weight for each atom in the molecular formula
        Dim sngAtomWtPercent(30) As Single 'Stores the percentage that each atom contributes to the molecular weight
        Dim intAtomCount As Integer 'Store the number of atoms in the molecular formula
        Dim intLenAtom As Integer 'Store the length of the atom that is one for one letter atoms and two for two letter atoms
        Dim blInterprete As Boolean 'Indicates that the non default interpretation of the letters needs to be retrieved for the interpretation string
        Dim blAmbigFMAtomsOnly As Boolean 'Indicates that at least one letter combination was interpreted
        Dim strCh1 As String 'First letter of each word in the molecular formula
        Dim strCh2 As String 'Second letter of each word in the molecular formula
        Const NonAATokens As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ" 'Holds all the non amino acid letters
        Dim intAtomIndex As Integer
        'Check if the first letter in the molecular formula, after any leading spaces, is non ambiguous. Solves problem of Cal Molecular weight and interpretation of AA string
        If Len(LTrim(strMolecularFormula)) > 0 AndAlso (Asc(Left(LTrim(strMolecularFormula), 1)) >= 48 And Asc(Left(LTrim(strMolecularFormula), 1)) <= 57) Then
            ' A digit before any symbol has no atom to multiply, so the call returns 0.1 at once
            ' and leaves the formula text, arrays and ambiguity state untouched. An empty or
            ' all-space formula passes this test and yields 0 with no atoms.
            CalcMolecularWeight = 0.1
            Exit Function
        End If

        ' intCount is a 1-based character position for Mid. intAtomCount is both the number of
        ' tokens so far and the next free slot in the arrays.
        intCount = 1
        intAtomCount = 0
        Do While intCount <= Len(strMolecularFormula)
            strCh1 = Mid(strMolecularFormula, intCount, 1)
            ' Spaces are skipped and dropped from the normalized text, so "H2 O" and "H2O" give
            ' the same weight and the same output, "H2O".
            If strCh1 = " " Then
                intCount = intCount + 1
            Else
                ' Lookahead character. Mid returns an empty string past the end, so at the last
                ' character no two-letter branch can match, and either the one-letter reading or
                ' the failure path is taken.
                strCh2 = Mid(strMolecularFormula, intCount + 1, 1)
                ' Per-token defaults. A symbol without digits counts once, and intLenAtom assumes
                ' a two-letter symbol until a branch shortens it to 1 or the digit case sets it to
                ' 0.
                strSubscript = "1"
                intLenAtom = 2
                ' Dispatches on the first character, in either case. Inside each case the second
                ' letter is mostly compared in lowercase only, so "CO" reads as C then O while
                ' "Co" reads as Co. A lowercase first letter is accepted everywhere; it only
                ' matters for the pairs that have an m_xx field.
                Select Case strCh1
                    ' No one-letter symbol starts with A, so an unmatched second character fails
                    ' the parse. Ac, Ag and Au also accept an uppercase second letter, so "AG"
                    ' reads as Ag, unlike most pairs.
                    Case "A", "a"
                        If (strCh2 = "c" Or strCh2 = "C") Then
                            strAtom(intAtomCount) = "Ac"
                            dblAtomWt = 227
                        ElseIf strCh2 = "l" Then
                            strAtom(intAtomCount) = "Al"
                            dblAtomWt = 26.981539
                        ElseIf strCh2 = "m" Then
                            strAtom(intAtomCount) = "Am"
                            dblAtomWt = 243#
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Ar"
                            dblAtomWt = 39.948
                        ElseIf strCh2 = "s" Then
                            strAtom(intAtomCount) = "As"
                            dblAtomWt = 74.92159
                        ElseIf strCh2 = "t" Then
                            strAtom(intAtomCount) = "At"
                            dblAtomWt = 210#
                        ElseIf strCh2 = "g" Or strCh2 = "G" Then
                            strAtom(intAtomCount) = "Ag"
                            dblAtomWt = 107.8682
                        ElseIf strCh2 = "u" Or strCh2 = "U" Then
                            strAtom(intAtomCount) = "Au"
                            dblAtomWt = 196.96654
                        Else
                            ' Jumps to the NOAA label inside Case Else to share its failure
                            ' handling: the normalized prefix is kept, the rest is appended
                            ' untouched, and 0.1 is returned.
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        ' Only the first copy of the atom's weight is added here. A following
                        ' subscript adds the remaining copies in the digit case using dblAtomWt,
                        ' which must therefore still hold this atom's weight when the digits
                        ' arrive.
                        dblMolecularWeight = dblMolecularWeight + dblAtomWt
                        strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        intAtomCount = intAtomCount + 1
                    ' B can stand alone, so any second character other than a, e, i, k or r leaves
                    ' B as a one-letter token, and the next character is read on the next pass.
                    Case "B", "b"
                        intLenAtom = 2
                        If strCh2 = "a" Then
                            strAtom(intAtomCount) = "Ba"
                            dblAtomWt = 137.327
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "k" Then
                            ' This is the pattern for every ambiguous pair, and only a lowercase
                            ' first letter raises the flag. With the pair set to BothCaps, "bk"
                            ' becomes B with intLenAtom 1, so "k" is parsed next as K and the
                            ' message reports "bk" as "BK". An uppercase "Bk" skips this test and
                            ' reaches the two-letter branch without a flag.
                            If strCh1 = "b" And m_bk = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "B"
                                dblAtomWt = 10.811
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                ' UpperLower reading: the two letters form one symbol, but a
                                ' lowercase first letter still raises the flag, so "bk" is
                                ' reported as interpreted as "Bk".
                                If strCh1 = "b" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Bk"
                                dblAtomWt = 247#
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Be"
                            dblAtomWt = 9.012182
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "i" Then
                            If strCh1 = "b" And m_bi = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "B"
                                dblAtomWt = 10.811
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "b" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Bi"
                                dblAtomWt = 208.98037
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Br"
                            dblAtomWt = 79.904
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            ' One-letter fallback. intLenAtom 1 leaves the second character, which
                            ' may be a digit, a space or another symbol, for the next pass.
                            intLenAtom = 1
                            strAtom(intAtomCount) = "B"
                            dblAtomWt = 10.811
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If

                        intAtomCount = intAtomCount + 1

                    ' C has five ambiguous pairs (cd, cf, cs, co, cu) and five plain ones (Ca, Ce,
                    ' Cl, Cr, Cm). The plain ones never set the flag, even when typed in
                    ' lowercase, so "cl" silently becomes Cl.
                    Case "C", "c"
                        intLenAtom = 2
                        If strCh2 = "d" Then
                            If strCh1 = "c" And m_cd = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "C"
                                dblAtomWt = 12.011
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "c" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Cd"
                                dblAtomWt = 112.411
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "a" Then
                            strAtom(intAtomCount) = "Ca"
                            dblAtomWt = 40.078
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "f" Then
                            If strCh1 = "c" And m_cf = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "C"
                                dblAtomWt = 12.011
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "c" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Cf"
                                dblAtomWt = 251#
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Ce"
                            dblAtomWt = 140.115
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "s" Then
                            If strCh1 = "c" And m_cs = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "C"
                                dblAtomWt = 12.011
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "c" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Cs"
                                dblAtomWt = 132.90543
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "l" Then
                            strAtom(intAtomCount) = "Cl"
                            dblAtomWt = 35.4527
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Cr"
                            dblAtomWt = 51.9961
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "o" Then
                            ' Worked case with the default m_co = BothCaps. For "co2", "c" gives C
                            ' (12.011), "o" is read next as O (15.9994), and subscript 2 applies
                            ' to O. The total is 12.011 + 2 × 15.9994 = 44.0098, and the message
                            ' reports "co" as "CO".
                            If strCh1 = "c" And m_co = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "C"
                                dblAtomWt = 12.011
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "c" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Co"
                                dblAtomWt = 58.9332
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "u" Then
                            ' With the default m_cu = UpperLower, "cu" becomes one Cu token of
                            ' 63.546 with intLenAtom 2, and the message reports "cu" as "Cu".
                            If strCh1 = "c" And m_cu = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "C"
                                dblAtomWt = 12.011
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "c" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Cu"
                                dblAtomWt = 63.546
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "m" Then
                            strAtom(intAtomCount) = "Cm"
                            dblAtomWt = 247#
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "C"
                            dblAtomWt = 12.011
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' The one-letter D weighs 2 here, both in the dy pair and in the fallback
                    ' below.
                    Case "D", "d"
                        intLenAtom = 2
                        If strCh2 = "y" Then
                            If strCh1 = "d" And m_dy = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "D"
                                dblAtomWt = 2
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "d" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Dy"
                                dblAtomWt = 162.5
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            ' A D not followed by a lowercase y is always a one-letter token.
                            strAtom(intAtomCount) = "D"
                            dblAtomWt = 2
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            intLenAtom = 1
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Like A, E has no one-letter reading, so only Es, Er and Eu succeed and
                    ' anything else fails the parse.
                    Case "E", "e"
                        intLenAtom = 2
                        If strCh2 = "s" Then
                            strAtom(intAtomCount) = "Es"
                            dblAtomWt = 252
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Er"
                            dblAtomWt = 167.26
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "u" Then
                            strAtom(intAtomCount) = "Eu"
                            dblAtomWt = 151.965
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' F has no ambiguous pairs. Fm, Fr and Fe are taken when the lowercase second
                    ' letter matches, otherwise F stands alone. "FE" is therefore F followed by E,
                    ' which then fails unless an s, r or u follows it.
                    Case "F", "f"
                        intLenAtom = 2
                        If strCh2 = "m" Then
                            strAtom(intAtomCount) = "Fm"
                            dblAtomWt = 257
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Fr"
                            dblAtomWt = 223
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Fe"
                            dblAtomWt = 55.845
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "F"
                            dblAtomWt = 18.9984032
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Only Gd, Ga and Ge are accepted; G on its own fails the parse.
                    Case "G", "g"
                        intLenAtom = 2
                        If strCh2 = "d" Then
                            strAtom(intAtomCount) = "Gd"
                            dblAtomWt = 157.25
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "a" Then
                            strAtom(intAtomCount) = "Ga"
                            dblAtomWt = 69.723
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Ge"
                            dblAtomWt = 72.61
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Hf and Ho are ambiguous pairs, while He, Hg and Ha are plain. Anything else
                    ' leaves H as a one-letter token of 1.00794.
                    Case "H", "h"
                        intLenAtom = 2
                        If strCh2 = "f" Then
                            If strCh1 = "h" And m_hf = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "H"
                                dblAtomWt = 1.00794
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "h" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Hf"
                                dblAtomWt = 178.49
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "He"
                            dblAtomWt = 4.002602
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "o" Then
                            If strCh1 = "h" And m_ho = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "H"
                                dblAtomWt = 1.00794
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "h" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Ho"
                                dblAtomWt = 164.93032
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "g" Then
                            strAtom(intAtomCount) = "Hg"
                            dblAtomWt = 200.59
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))

                        ElseIf strCh2 = "a" Then
                            strAtom(intAtomCount) = "Ha"
                            dblAtomWt = 262
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))

                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "H"
                            dblAtomWt = 1.00794
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    Case "I", "i"
                        intLenAtom = 2
                        If strCh2 = "r" Then
                            strAtom(intAtomCount) = "Ir"
                            dblAtomWt = 192.217
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "n" Then
                            If strCh1 = "i" And m_in = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "I"
                                dblAtomWt = 126.90447
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "i" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "In"
                                dblAtomWt = 114.818
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))

                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "I"
                            dblAtomWt = 126.90447
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' K's only two-letter form is Kr, so "kr" always means Kr without a flag.
                    Case "K", "k"
                        intLenAtom = 2
                        If strCh2 = "r" Then
                            strAtom(intAtomCount) = "Kr"
                            dblAtomWt = 83.8
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula & strAtom(intAtomCount)
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "K"
                            dblAtomWt = 39.0983
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' L has no one-letter reading; La, Lr, Li and Lu are the only accepted forms.
                    Case "L", "l"
                        intLenAtom = 2
                        If strCh2 = "a" Then
                            strAtom(intAtomCount) = "La"
                            dblAtomWt = 138.9055
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula & strAtom(intAtomCount)
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Lr"
                            dblAtomWt = 262
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula & strAtom(intAtomCount)
                        ElseIf strCh2 = "i" Then
                            strAtom(intAtomCount) = "Li"
                            dblAtomWt = 6.941
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula & strAtom(intAtomCount)
                        ElseIf strCh2 = "u" Then
                            strAtom(intAtomCount) = "Lu"
                            dblAtomWt = 174.967
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula & strAtom(intAtomCount)
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Mg also accepts "MG". Mn, Md and Mo need a lowercase second letter, and M on
                    ' its own fails.
                    Case "M", "m"
                        intLenAtom = 2
                        If strCh2 = "g" Or strCh2 = "G" Then
                            strAtom(intAtomCount) = "Mg"
                            dblAtomWt = 24.305
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "n" Then
                            strAtom(intAtomCount) = "Mn"
                            dblAtomWt = 54.93805
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "d" Then
                            strAtom(intAtomCount) = "Md"
                            dblAtomWt = 258
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "o" Then
                            strAtom(intAtomCount) = "Mo"
                            dblAtomWt = 95.94
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' N has five ambiguous pairs (nd, np, ni, nb, no), and Ne and Na are plain.
                    ' For example, "no" with the default BothCaps yields two tokens, N and O,
                    ' totalling 14.00674 + 15.9994 = 30.00614.
                    Case "N", "n"
                        intLenAtom = 2
                        If strCh2 = "d" Then
                            If strCh1 = "n" And m_nd = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "N"
                                dblAtomWt = 14.00674
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "n" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Nd"
                                dblAtomWt = 144.24
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Ne"
                            dblAtomWt = 20.1797
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "p" Then
                            If strCh1 = "n" And m_np = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "N"
                                dblAtomWt = 14.00674
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "n" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Np"
                                dblAtomWt = 237#
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "i" Then
                            If strCh1 = "n" And m_ni = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "N"
                                dblAtomWt = 14.00674
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "n" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Ni"
                                dblAtomWt = 58.6934
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "b" Then
                            If strCh1 = "n" And m_nb = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "N"
                                dblAtomWt = 14.00674
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "n" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Nb"
                                dblAtomWt = 92.90638
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "o" Then
                            If strCh1 = "n" And m_no = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "N"
                                dblAtomWt = 14.00674
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "n" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "No"
                                dblAtomWt = 259
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "a" Then
                            strAtom(intAtomCount) = "Na"
                            dblAtomWt = 22.989768
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "N"
                            dblAtomWt = 14.00674
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Only "os" is ambiguous; any other second character leaves O as a one-letter
                    ' token.
                    Case "O", "o"
                        intLenAtom = 2
                        If strCh2 = "s" Then
                            If strCh1 = "o" And m_os = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "O"
                                dblAtomWt = 15.9994
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "o" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Os"
                                dblAtomWt = 190.23
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "O"
                            dblAtomWt = 15.9994
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' P has five ambiguous pairs (pd, pt, pu, po, pb) and three plain ones (Pr,
                    ' Pm, Pa), with a lone P as the fallback.
                    Case "P", "p"
                        intLenAtom = 2
                        If strCh2 = "d" Then
                            If strCh1 = "p" And m_pd = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "P"
                                dblAtomWt = 30.973762
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "p" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Pd"
                                dblAtomWt = 106.42
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "t" Then
                            If strCh1 = "p" And m_pt = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "P"
                                dblAtomWt = 30.973762
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "p" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Pt"
                                dblAtomWt = 195.08
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "u" Then
                            If strCh1 = "p" And m_pu = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "P"
                                dblAtomWt = 30.973762
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "p" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Pu"
                                dblAtomWt = 244
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "o" Then
                            If strCh1 = "p" And m_po = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "P"
                                dblAtomWt = 30.973762
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "p" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Po"
                                dblAtomWt = 209
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Pr"
                            dblAtomWt = 140.90765
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "m" Then
                            strAtom(intAtomCount) = "Pm"
                            dblAtomWt = 145
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "a" Then
                            strAtom(intAtomCount) = "Pa"
                            dblAtomWt = 231.03588
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "b" Then
                            If strCh1 = "p" And m_pb = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "P"
                                dblAtomWt = 30.973762
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "p" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Pb"
                                dblAtomWt = 207.2
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "P"
                            dblAtomWt = 30.973762
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' R has no one-letter reading. Ra also accepts "RA", while the other six forms
                    ' need a lowercase second letter, so "BR" fails once the R is reached.
                    Case "R", "r"
                        intLenAtom = 2
                        If strCh2 = "a" Or strCh2 = "A" Then
                            strAtom(intAtomCount) = "Ra"
                            dblAtomWt = 226
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "n" Then
                            strAtom(intAtomCount) = "Rn"
                            dblAtomWt = 222
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Re"
                            dblAtomWt = 186.207
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "h" Then
                            strAtom(intAtomCount) = "Rh"
                            dblAtomWt = 102.9055
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "b" Then
                            strAtom(intAtomCount) = "Rb"
                            dblAtomWt = 85.4678
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "u" Then
                            strAtom(intAtomCount) = "Ru"
                            dblAtomWt = 101.07
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "f" Then
                            strAtom(intAtomCount) = "Rf"
                            dblAtomWt = 261
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Sm, Se and Sr are plain, and sc, si, sn and sb are ambiguous; anything else
                    ' leaves S on its own.
                    Case "S", "s"
                        intLenAtom = 2
                        If strCh2 = "m" Then
                            strAtom(intAtomCount) = "Sm"
                            dblAtomWt = 150.36
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "c" Then
                            If strCh1 = "s" And m_sc = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "S"
                                dblAtomWt = 32.066
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "s" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Sc"
                                dblAtomWt = 44.95591
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Se"
                            dblAtomWt = 78.96
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "i" Then
                            If strCh1 = "s" And m_si = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "S"
                                dblAtomWt = 32.066
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "s" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Si"
                                dblAtomWt = 28.0855
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Sr"
                            dblAtomWt = 87.62
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "n" Then
                            If strCh1 = "s" And m_sn = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "S"
                                dblAtomWt = 32.066
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "s" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Sn"
                                dblAtomWt = 118.71
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "b" Then
                            If strCh1 = "s" And m_sb = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "S"
                                dblAtomWt = 32.066
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "s" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Sb"
                                dblAtomWt = 121.76
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "S"
                            dblAtomWt = 32.066
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' The one-letter T weighs 3 here, in the four ambiguous pairs (tc, tb, th, ti)
                    ' and in the fallback. Ta, Te, Tl and Tm are plain.
                    Case "T", "t"
                        intLenAtom = 2
                        If strCh2 = "a" Then
                            strAtom(intAtomCount) = "Ta"
                            dblAtomWt = 180.9479
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "c" Then
                            If strCh1 = "t" And m_tc = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "T"
                                dblAtomWt = 3
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "t" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Tc"
                                dblAtomWt = 98
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "e" Then
                            strAtom(intAtomCount) = "Te"
                            dblAtomWt = 127.6
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "b" Then
                            If strCh1 = "t" And m_tb = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "T"
                                dblAtomWt = 3
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "t" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Tb"
                                dblAtomWt = 158.92534
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "l" Then
                            strAtom(intAtomCount) = "Tl"
                            dblAtomWt = 204.3833
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "h" Then
                            If strCh1 = "t" And m_th = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "T"
                                dblAtomWt = 3
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "t" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Th"
                                dblAtomWt = 232.0381
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        ElseIf strCh2 = "m" Then
                            strAtom(intAtomCount) = "Tm"
                            dblAtomWt = 168.93421
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "i" Then
                            If strCh1 = "t" And m_ti = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "T"
                                dblAtomWt = 3
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "t" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Ti"
                                dblAtomWt = 47.867
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "T"
                            dblAtomWt = 3
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' W, U and V never combine with the next character, which is left for the next
                    ' pass whatever it is.
                    Case "W", "w"
                        strAtom(intAtomCount) = "W"
                        dblAtomWt = 183.84
                        dblMolecularWeight = dblMolecularWeight + dblAtomWt
                        strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        intLenAtom = 1
                        intAtomCount = intAtomCount + 1
                    Case "U", "u"
                        strAtom(intAtomCount) = "U"
                        dblAtomWt = 238.0289
                        dblMolecularWeight = dblMolecularWeight + dblAtomWt
                        strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        intLenAtom = 1
                        intAtomCount = intAtomCount + 1
                    Case "V", "v"
                        strAtom(intAtomCount) = "V"
                        dblAtomWt = 50.9415
                        dblMolecularWeight = dblMolecularWeight + dblAtomWt
                        strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        intLenAtom = 1
                        intAtomCount = intAtomCount + 1
                    ' Xe is the only accepted form starting with X.
                    Case "X", "x"
                        intLenAtom = 2
                        If strCh2 = "e" Then
                            strAtom(intAtomCount) = "Xe"
                            dblAtomWt = 131.29
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Only "yb" is ambiguous; any other second character leaves Y on its own.
                    Case "Y", "y"
                        intLenAtom = 2
                        If strCh2 = "b" Then
                            If strCh1 = "y" And m_yb = AAType.BothCaps Then
                                blMolFormulaAmbiguity = True
                                blInterprete = True
                                strAtom(intAtomCount) = "Y"
                                dblAtomWt = 88.90585
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                                intLenAtom = 1
                            Else
                                If strCh1 = "y" Then
                                    blMolFormulaAmbiguity = True
                                    blInterprete = True
                                End If
                                strAtom(intAtomCount) = "Yb"
                                dblAtomWt = 173.04
                                dblMolecularWeight = dblMolecularWeight + dblAtomWt
                                strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                            End If
                        Else
                            intLenAtom = 1
                            strAtom(intAtomCount) = "Y"
                            dblAtomWt = 88.90585
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        End If
                        intAtomCount = intAtomCount + 1
                    ' Only Zn and Zr are accepted; Z on its own fails.
                    Case "Z", "z"
                        intLenAtom = 2
                        If strCh2 = "n" Then
                            strAtom(intAtomCount) = "Zn"
                            dblAtomWt = 65.39
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        ElseIf strCh2 = "r" Then
                            strAtom(intAtomCount) = "Zr"
                            dblAtomWt = 91.224
                            dblMolecularWeight = dblMolecularWeight + dblAtomWt
                            strOutputMolFormula = strOutputMolFormula + (strAtom(intAtomCount))
                        Else
                            GoTo NOAA 'No Amino Acid, not using 2 characters
                        End If
                        intAtomCount = intAtomCount + 1
                    ' This is a string range comparison, so it matches a single character from 1
                    ' to 9. A 0 that starts a digit run falls to Case Else and fails, while zeros
                    ' inside a run such as "10" are consumed by FindSubscript. Digits reach here
                    ' only after an atom, because the leading-digit check rejects formulas that
                    ' start with one.
                    Case "1" To "9"
                        ' FindSubscript moves intCount past the whole run, appends the digits
                        ' (except a lone 1) to the normalized text, and returns them in
                        ' strSubscript.
                        FindSubscript(strMolecularFormula, strOutputMolFormula, strSubscript, intCount)
                        ' The atom's first copy was already added, so only subscript - 1 more
                        ' copies of dblAtomWt are added: "C12" gives 12.011 + 11 × 12.011 =
                        ' 144.132.
                        dblMolecularWeight = dblMolecularWeight + ((Val(strSubscript) - 1) * dblAtomWt)
                        intSubscript(intAtomCount) = strSubscript
                        ' Zero, because FindSubscript already moved intCount; adding 1 or 2 would
                        ' skip the character after the digits.
                        intLenAtom = 0
                    Case Else
' Failure path for an unmatched character: J, Q, 0, punctuation, or a letter whose only readings
' are two-letter symbols. The ByRef formula becomes the normalized part read so far followed by
' the rest of the input unchanged, so "ch4q" becomes "CH4q".
NOAA:                   strMolecularFormula = strOutputMolFormula & Mid(strMolecularFormula, intCount)
                        ' 0.1 is returned in place of a weight. The atom arrays, NoOfAtoms and the
                        ' closing period of the explanation are not updated, though flags and
                        ' clauses added for earlier tokens stay pending.
                        CalcMolecularWeight = 0.1
                        Exit Function
                End Select
                'Place amino acid interpretation in string that indicates the letter
                'combination and interpretation
                If blInterprete = True Then
                    ' Builds one clause per flagged token, worded from the two raw characters and
                    ' the resulting symbols.
                    blAmbigFMAtomsOnly = True
                    If strAmbAtomsInterpretation = "" Then
                        strAmbAtomsInterpretation = "The letter combination " & Chr(34)
                    Else
                        ' Continuation clause, separated by a comma and a carriage return. This
                        ' also applies when text from an earlier, unread calculation is still
                        ' pending, so the new clauses follow its final period.
                        strAmbAtomsInterpretation = strAmbAtomsInterpretation & ", " & vbCr
                        strAmbAtomsInterpretation = strAmbAtomsInterpretation & "the letter combination " & Chr(34)
                    End If
                    strAmbAtomsInterpretation = strAmbAtomsInterpretation & strCh1 & strCh2 & Chr(34)
                    strAmbAtomsInterpretation = strAmbAtomsInterpretation & " is interpreted as "
                    ' intLenAtom 2 means the pair was read as one symbol, shown as stored ("Cu").
                    ' Otherwise the pair was split, so the first symbol is shown followed by the
                    ' capitalized second letter ("CO").
                    If intLenAtom = 2 Then
                        strAmbAtomsInterpretation = strAmbAtomsInterpretation & Chr(34) & (strAtom(intAtomCount - 1)) & Chr(34)
                    Else
                        Dim strCapitalCh2 As String
                        ' Subtracting 32 from the character code turns a lowercase ASCII letter
                        ' into its capital. Only branches that compared strCh2 with a lowercase
                        ' letter set blInterprete, so strCh2 is lowercase here.
                        strCapitalCh2 = Chr(Asc(strCh2) - 32)
                        strAmbAtomsInterpretation = strAmbAtomsInterpretation & Chr(34) & (strAtom(intAtomCount - 1)) & strCapitalCh2 & Chr(34)
                    End If
                End If
                ' Reset for each token so that a clause is written only for the token that set the
                ' flag.
                blInterprete = False
                'The following statement redefines intCount so that the next element
                'in the molecular formula can be accessed
                intAtomIndex = intAtomCount - 1
                ' Records the weight of the most recent atom. After a subscript it rewrites the
                ' same value into the same slot, since intAtomIndex still points at the atom the
                ' digits belong to.
                sngAtomWt(intAtomIndex) = dblAtomWt
                ' This is the assignment that attaches a subscript to its atom: intAtomIndex is
                ' intAtomCount - 1, the atom just before the digits. For atom tokens it resets the
                ' new atom's entry to the default "1". Only entries below NoOfAtoms are
                ' meaningful, because a trailing subscript also leaves a value in the slot past
                ' the last atom.
                intSubscript(intAtomIndex) = strSubscript
                ' Advances by the token length: 2 for a two-letter symbol, 1 for one letter, and 0
                ' after digits.
                intCount = intCount + intLenAtom
            End If
        Loop

        'Place the definitive interpretation string
        If blAmbigFMAtomsOnly = True Then
            ' Closes the explanation with a period and a carriage return, and only when this call
            ' added at least one clause.
            strAmbAtomsInterpretation = strAmbAtomsInterpretation & ". " & vbCr
        End If

        blAmbigFMAtomsOnly = False

        ' The new arrays are published only when the end of the formula is reached; both failure
        ' exits return before this point.
        m_Atom = strAtom
        m_AtomSubscript = intSubscript
        ' The token count also bounds the valid entries of all three published arrays.
        m_NoOfAtoms = intAtomCount

        'Calculate the percent that each atom represents in the molecular weight
        For intCount = 0 To m_NoOfAtoms - 1
            ' Each token's share is weight × subscript / total × 100. For "H2O" (total 18.01528)
            ' the entries are about 11.19 for H and 88.81 for O. On an empty formula the loop runs
            ' zero times, so the zero total is never divided by.
            sngAtomWtPercent(intCount) = sngAtomWt(intCount) * Val(intSubscript(intCount)) / dblMolecularWeight * 100
        Next intCount
        m_AtomWtPercent = sngAtomWtPercent
        ' The normalized formula goes back through the ByRef parameter, with canonical
        ' capitalization, no spaces, and lone "1" subscripts dropped.
        strMolecularFormula = strOutputMolFormula

        CalcMolecularWeight = dblMolecularWeight
        Exit Function
    End Function

    ''' <summary>
    ''' Reads the digit run starting at intCount. AtomSubscript returns the digits as text,
    ''' OutputMolFormula has them appended, and intCount ends on the first character after the run.
    ''' </summary>
    Private Sub FindSubscript(ByVal InputMolFormula As String, ByRef OutputMolFormula As String, ByRef AtomSubscript As String, ByRef intCount As Integer)
        Dim i1AtomSubscriptDigit As String
        Dim i2AtomSubscriptDigit As String
        i1AtomSubscriptDigit = Mid(InputMolFormula, intCount, 1)
        'Check whether the next character is also a number
        i2AtomSubscriptDigit = Mid(InputMolFormula, intCount + 1, 1)
        'Check if the single subscript digit is just one
        AtomSubscript = ""
        ' A lone 1 is the default count, so it is consumed without being copied to the normalized
        ' text. "C1" becomes "C", while "C10" keeps "10" because the next character is a digit.
        If i1AtomSubscriptDigit = "1" And (i2AtomSubscriptDigit < "0" Or i2AtomSubscriptDigit > "9") Then
            AtomSubscript = "1"
            intCount = intCount + 1
            Exit Sub
        End If
        ' Each pass consumes i1 and checks its lookahead i2. The run ends when i2 is not a digit,
        ' including the empty string at the end of the formula, which compares below "0".
        Do
            intCount = intCount + 1
            'Place number in OutputMolFormula
            OutputMolFormula = OutputMolFormula & i1AtomSubscriptDigit
            ' The subscript text grows one digit per pass, so "H23" returns "23", which Val then
            ' turns into 23 for the weight sum.
            AtomSubscript = AtomSubscript & i1AtomSubscriptDigit
            ' Stops before reading past the run, leaving intCount on the first non-digit. The main
            ' loop reads that character next, because the digit case advances by 0.
            If i2AtomSubscriptDigit < "0" Or i2AtomSubscriptDigit > "9" Then
                Exit Do
            End If
            ' Shifts the two-character window to the new position, so the digit just checked as
            ' lookahead becomes the one consumed on the next pass.
            i1AtomSubscriptDigit = Mid(InputMolFormula, intCount, 1)
            i2AtomSubscriptDigit = Mid(InputMolFormula, intCount + 1, 1)
        Loop

    End Sub

End Class

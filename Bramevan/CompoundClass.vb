' Lets the user pick one of eight compound classes, each shown as a group box holding a label that
' lists its member compounds. On load it fills the labels and highlights the box whose Tag matches
' the shared CompoundClassSelected value. Clicks on a box or on its label both go through
' LabelGroupSelected, which clears every box, marks the clicked one and stores its number in
' TempCompClassSelected. Only the OK button copies that pending number back to
' CompoundClassSelected, so closing the form any other way keeps the earlier choice. A help button
' opens a topic from the program's help file.
Option Explicit On 

Public Class CompoundClass
    ''' <summary>
    ''' Pending class number (1 to 8) chosen on this form; it stays 0 until some box is highlighted
    ''' and is committed only by cmdOK_Click.
    ''' </summary>
    Dim TempCompClassSelected As Integer

    Private Sub CompoundClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each label text starts with its class heading, then one compound per line, so the label
        ' shows as a multi-line column; strClass2 to strClass8 below follow the same pattern.
        Dim strClass1 As String = "Class 1" & vbCrLf & _
                                        "Anthracene" & vbCrLf & _
                                        "Anthraquinone" & vbCrLf & _
                                        "Butylethylene" & vbCrLf & _
                                        "Carbon monoxide" & vbCrLf & _
                                        "Methane" & vbCrLf & _
                                        "Phenanthrene" & vbCrLf & _
                                        "Trichloroethylene"
        Me.lblClass1.Text = strClass1


        Dim strClass2 As String = "Class 2" & vbCrLf & _
                                        "Benzaldehyde" & vbCrLf & _
                                        "Benzonitrile" & vbCrLf & _
                                        "Benzophenone" & vbCrLf & _
                                        "Dibenzyl ketone" & vbCrLf & _
                                        "Ethers" & vbCrLf & _
                                        "Hydrocarbons" & vbCrLf & _
                                        "Nitro tol. & toluidines" & vbCrLf & _
                                        "Sulfides"
        Me.lblClass2.Text = strClass2

        Dim strClass3 As String = "Class 3" & vbCrLf & _
                                         "Acetaldehyde" & vbCrLf & _
                                         "Acetone" & vbCrLf & _
                                         "Amines" & vbCrLf & _
                                         "Esters" & vbCrLf & _
                                         "Formic Acid" & vbCrLf & _
                                         "Methyl fluoride" & vbCrLf & _
                                         "Naphthols" & vbCrLf & _
                                         "Nitomethane"
        Me.lblClass3.Text = strClass3

        Dim strClass4 As String = "Class 4" & vbCrLf & _
                                        "Acetic acid" & vbCrLf & _
                                        "Acetophenone" & vbCrLf & _
                                        "Cresols" & vbCrLf & _
                                        "Dimethyl oxolate" & vbCrLf & _
                                        "Dimethylamine" & vbCrLf & _
                                        "Ethylamine" & vbCrLf & _
                                        "Glycol diacetate" & vbCrLf & _
                                        "Methyl formate"
        Me.lblClass4.Text = strClass4

        Dim strClass5 As String = "Class 5" & vbCrLf & _
                                        "Benzoic acid" & vbCrLf & _
                                        "Benzyl alcohol" & vbCrLf & _
                                        "Methylamine" & vbCrLf & _
                                        "Phenol" & vbCrLf & _
                                        "Propionic acid"
        Me.lblClass5.Text = strClass5

        Dim strClass6 As String = "Class 6" & vbCrLf & _
                                        "Acetic anhydride" & vbCrLf & _
                                        "Isobutyric acid" & vbCrLf & _
                                        "Water"
        Me.lblClass6.Text = strClass6

        Dim strClass7 As String = "Class 7" & vbCrLf & _
                                        "Butyric acid" & vbCrLf & _
                                        "Ethylene glycol" & vbCrLf & _
                                        "Heptylic acid" & vbCrLf & _
                                        "Isoamyl alcohol" & vbCrLf & _
                                        "Isocaproic acid" & vbCrLf & _
                                        "Methanol" & vbCrLf & _
                                        "Valeric acid"
        Me.lblClass7.Text = strClass7

        Dim strClass8 As String = "Class 8" & vbCrLf & _
                                        "n-Amyl alcohol" & vbCrLf & _
                                        "Ethanol" & vbCrLf & _
                                        "Isobutyl alcohol" & vbCrLf & _
                                        "n-Propyl alcohol"
        Me.lblClass8.Text = strClass8

        'This sets the "Selected" label in the group box selected in the main screen
        Dim i As Integer
        For i = 0 To Me.Controls.Count - 1
            ' Only the group boxes carry Tags, "1" to "8" in the designer, so the box whose number
            ' matches the current selection starts highlighted. The buttons' empty Tags would equal
            ' a class of 0. If none matches, TempCompClassSelected stays 0 until the user clicks a
            ' class.
            If TypeOf Me.Controls(i) Is GroupBox AndAlso Me.Controls(i).Tag = CompoundClassSelected Then
                LabelGroupSelected(Me.Controls(i))
            End If
        Next

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Commits the pending choice; if no box was ever highlighted, this writes 0 into
        ' CompoundClassSelected.
        CompoundClassSelected = TempCompClassSelected
        Me.Close()
    End Sub

    ''' <summary>
    ''' All eight group boxes share this handler, and sender is the clicked box itself, which is
    ''' passed on as the GroupBox argument.
    ''' </summary>
    Private Sub Gen_Class_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gpClass1.Click, gpclass2.Click, gpclass3.Click, _
    gpclass4.Click, gpclass5.Click, gpclass6.Click, gpclass7.Click, gpclass8.Click
        LabelGroupSelected(sender)


    End Sub

    Private Sub Gen_Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClass1.Click, lblClass2.Click, lblClass3.Click, _
    lblClass4.Click, lblClass5.Click, lblClass6.Click, lblClass7.Click, lblClass8.Click

        ' Using Parent makes a click on a label act exactly like a click on its enclosing box;
        ' this relies on each label sitting directly inside a GroupBox, or the call fails to
        ' convert.
        LabelGroupSelected(CType(sender, Label).Parent)


    End Sub
    ''' <summary>
    ''' Shared by the load loop and both click handlers, so highlighting and the pending number
    ''' always change together.
    ''' </summary>
    Private Sub LabelGroupSelected(ByVal GroupBoxClicked As GroupBox)

        Dim i As Integer


        ' Clearing every group box first keeps exactly one box marked "Selected", even when the
        ' same box is clicked twice.
        For i = 0 To Me.Controls.Count - 1
            If TypeOf (Me.Controls(i)) Is GroupBox Then
                Me.Controls(i).Text = ""
                ' Resetting to the form's own BackColor undoes the DarkGray set on any earlier
                ' selection.
                Me.Controls(i).BackColor = Me.BackColor
            End If

        Next

        GroupBoxClicked.Text = "Selected"
        GroupBoxClicked.BackColor = Color.DarkGray
        ' The Tag string becomes the class number, e.g. a Tag of "3" gives 3; a Tag that is not
        ' numeric would make CInt throw.
        TempCompClassSelected = CInt(GroupBoxClicked.Tag)

    End Sub

    Private Sub cmdHelpOnCompClasses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelpOnCompClasses.Click
        ' Opens one named topic inside the help file whose path is held in BramevanHelpfile, with
        ' this form as the help window's parent.
        Help.ShowHelp(Me, BramevanHelpfile, HelpNavigator.Topic, "BramevanDisplay_Compound_Groups.htm")


    End Sub

 
End Class

Imports System.Text.RegularExpressions

Public Class StringRoutinesClass

    ''' <summary>
    ''' A leading locant (2-, 1,2-) or lowercase prefix (n-, tert-) joined by a hyphen.
    ''' </summary>
    Private Shared ReadOnly LeadingPrefix As New Regex("^(\d[\d,']*|[a-z]+)-(\S.*)$")

    ''' <summary>
    ''' The name under which a material is listed alphabetically: a leading locant or prefix is
    ''' moved behind the rest, after a comma. "2-Propanol" gives "Propanol, 2-" and
    ''' "tert-Butanol" gives "Butanol, tert-"; any other name comes back trimmed.
    ''' </summary>
    Public Function GetAlphaName(ByVal Name As String) As String
        Dim Trimmed As String = Trim(Name)
        Dim Parts As Match = LeadingPrefix.Match(Trimmed)
        If Not Parts.Success Then Return Trimmed
        Return Parts.Groups(2).Value & ", " & Parts.Groups(1).Value & "-"
    End Function

End Class

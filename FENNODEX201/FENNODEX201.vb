''' <summary>
''' The maker's helper library. The materials list creates one of these at start; none of its
''' members is called.
''' </summary>
Public Class FENNODEX201
End Class

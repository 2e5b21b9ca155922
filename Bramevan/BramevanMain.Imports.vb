Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Xml.XPath

Imports SplashScreen
Imports MaterialsList

Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form
End Class

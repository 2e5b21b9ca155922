#Region "Option Statements"
Option Explicit On
Option Strict On
#End Region

#Region "Imports"
Imports MaterialsList
Imports Microsoft.Win32
Imports System.Xml.XPath
#End Region

Partial Public Class BramevanMain
  Inherits System.Windows.Forms.Form

#Region "Power Tab"

#Region "Control Declarations"
#End Region

#End Region

#Region "Acceleration Tab"

#Region "Control Declarations"
#End Region

#End Region

End Class

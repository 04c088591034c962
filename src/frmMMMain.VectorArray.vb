' Declares, for the main form's partial class, one text box control array field with event
' binding.
Option Strict Off
Option Explicit On 
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents lets Handles clauses catch events from any text box in the array.
	''' </summary>
	Public WithEvents txtY As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class

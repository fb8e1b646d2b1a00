Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PZG_Dane
	Inherits System.Windows.Forms.Form

#Region " Deklaracje zmiennych "
	
#End Region

	''' <summary>
	''' Container for components owned by the form; as a reference field it starts as Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer

End Class

' Declares a Windows Forms window holding a group box, a run of text boxes and a run of labels.
' All of them are public WithEvents fields, so other code can read them and handle their events.
' The constructor calls InitializeComponent, and these fields stay Nothing until that call has
' run. Dispose releases the components container before the base form cleans up.
Option Strict Off
Option Explicit On
Partial Public Class Translation
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base Form is built first so that InitializeComponent has a live form to add child
		' controls to.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed objects are released only on an explicit Dispose call. On the finalizer path,
		' where Disposing is False, they may already be collected, so only the base cleanup runs.
		If Disposing Then
			' The components container can be Nothing, and this check avoids a
			' NullReferenceException in that case.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether Disposing is True or False, so the form's own resources are
		' always released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents CompFrame As System.Windows.Forms.GroupBox
	''' <summary>
	''' Thirty-two text boxes, numbered 2 through 33. WithEvents lets methods attach with Handles
	''' clauses, and assigning a different box to a field moves those handlers to it.
	''' </summary>
	Public WithEvents _TextPN_2 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_3 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_4 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_5 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_6 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_7 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_8 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_9 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_10 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_11 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_12 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_13 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_14 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_15 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_16 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_17 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_18 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_19 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_20 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_21 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_22 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_23 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_24 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_25 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_26 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_27 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_28 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_29 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_30 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_31 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_32 As System.Windows.Forms.TextBox
	Public WithEvents _TextPN_33 As System.Windows.Forms.TextBox
	''' <summary>
	''' Twenty-two labels, numbered 2 through 23, declared from 20 down to 2 and then 21 to 23. The
	''' order of these declarations does not affect where the labels appear on the form.
	''' </summary>
	Public WithEvents _LabelPS_20 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_19 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_18 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_17 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_16 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_15 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_14 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_13 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_12 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_11 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_10 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_9 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_8 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_7 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_6 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_5 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_4 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_3 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_2 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_21 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_22 As System.Windows.Forms.Label
	Public WithEvents _LabelPS_23 As System.Windows.Forms.Label
#End Region
End Class

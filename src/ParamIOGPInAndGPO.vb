' A parameter page, derived from C_ParamPage, that declares its form's controls: a button, a
' manager checkbox, ten CB_GPO and eight CB_GPOM checkboxes, and labels, some of them for GPIN. It
' also declares private Integer fields. The constructor hands the dictionary and map to the base
' page before the controls are built, and Dispose releases the component container before the base
' class cleans up.
Partial Public Class ParamIOGPInAndGPO
	Inherits C_ParamPage

	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer

	Friend WithEvents BN_SAW As System.Windows.Forms.Button
	Friend WithEvents CB_GPO_Manager As System.Windows.Forms.CheckBox

	Friend WithEvents LGPIN1 As System.Windows.Forms.Label
	Friend WithEvents LB_GPO As System.Windows.Forms.Label
	''' <summary>
	''' The CB_GPO checkboxes are declared out of numeric order, with CB_GPO1 last, so declaration
	''' order cannot be used to find a given output's checkbox.
	''' </summary>
	Friend WithEvents CB_GPO2 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO3 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO4 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO5 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO6 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO7 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO8 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO9 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO10 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPO1 As System.Windows.Forms.CheckBox
	Friend WithEvents LB_GPOM As System.Windows.Forms.Label
	Friend WithEvents CB_GPOM2 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM3 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM4 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM5 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM6 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM7 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM8 As System.Windows.Forms.CheckBox
	Friend WithEvents CB_GPOM1 As System.Windows.Forms.CheckBox
	Friend WithEvents Label75 As System.Windows.Forms.Label
	Friend WithEvents Label74 As System.Windows.Forms.Label
	Friend WithEvents Label73 As System.Windows.Forms.Label
	Friend WithEvents Label72 As System.Windows.Forms.Label
	Friend WithEvents Label71 As System.Windows.Forms.Label
	Friend WithEvents Label70 As System.Windows.Forms.Label
	Friend WithEvents Label69 As System.Windows.Forms.Label
	Friend WithEvents Label68 As System.Windows.Forms.Label
	Friend WithEvents Label67 As System.Windows.Forms.Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	Friend WithEvents LB_GPIN As System.Windows.Forms.Label
	Friend WithEvents LGPIN3 As System.Windows.Forms.Label
	Friend WithEvents LGPIN5 As System.Windows.Forms.Label
	Friend WithEvents LGPIN4 As System.Windows.Forms.Label
	Friend WithEvents LGPIN9 As System.Windows.Forms.Label
	Friend WithEvents LGPIN8 As System.Windows.Forms.Label
	Friend WithEvents LB_PageName As System.Windows.Forms.Label

	''' <summary>
	''' These Integer fields start at 0 until code assigns them.
	''' </summary>
	Private AdFFBB As Integer
	Private AdFFB7 As Integer
	Private AdFFBF As Integer
	Private AdC405 As Integer
	Private AdFFC1 As Integer
	Private AdFF84 As Integer
	Private InitIOM1 As Integer
	Private Fr512usB As Integer
	Private GPOMaske As Integer
	Private FrGPO As Integer
	Private SelAddr As Integer

	''' <summary>
	''' VB requires MyBase.New to be the first statement, so the base page receives d and m before
	''' InitializeComponent runs.
	''' </summary>
	Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
		MyBase.New(d, m)
		InitializeComponent()
	End Sub

	'Dans remplace la méthode Dispose du formulaire pour nettoyer la liste des composants.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' components may be Nothing, so it is checked first, and it is released only on an
		' explicit Dispose call. MyBase.Dispose runs in every case so the base class always gets
		' its own cleanup.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
End Class

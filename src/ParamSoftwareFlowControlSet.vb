' This class is a parameter page for one set of a sequence program. It holds a set-number spinner,
' a group box, text boxes for numeric parameters and two rows of seven output checkboxes. The
' constructor hands the dictionary and map to the base page, builds the controls, and then calls
' ParamInit. ParamInit collects the checkboxes into arrays and restores the last chosen set number
' from the current user's registry. WriteToRegistry saves that number back under the same key.
Option Strict On
Option Explicit On

Imports System.Resources

Partial Public Class ParamSoftwareFlowControlSet
    Inherits C_ParamPage

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are only assigned when InitializeComponent runs, and they are Nothing before
    ''' that, so any code that touches them must run after it.
    ''' </summary>
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents NUD_Satznummer As System.Windows.Forms.NumericUpDown
    Friend WithEvents GB_Satz As System.Windows.Forms.GroupBox
    Friend WithEvents TB_LKd As System.Windows.Forms.TextBox
    Friend WithEvents TB_LKp As System.Windows.Forms.TextBox
    Friend WithEvents TB_nKd As System.Windows.Forms.TextBox
    Friend WithEvents TB_nKp As System.Windows.Forms.TextBox
    Friend WithEvents CB_GPOB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB0 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA0 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GPOA5 As System.Windows.Forms.CheckBox
    Friend WithEvents TB_mmax As System.Windows.Forms.TextBox
    Friend WithEvents TB_nKi As System.Windows.Forms.TextBox
    Friend WithEvents TB_Continue As System.Windows.Forms.TextBox
    Friend WithEvents TB_Group As System.Windows.Forms.TextBox
    Friend WithEvents LB_Param1 As System.Windows.Forms.Label

    ' Resource manager
    Private MyTextResource As ResourceManager

    '//*** Private variables **************************************************
    Private m_iAddrOffset As Integer = &H4000                    '/*Word Startadresse der Ablaufteuerung
    Private m_iLKd As Integer                                    '/* Lageregler differential
    Private m_iLKp As Integer                                    '/* Lageregler proportional
    Private m_inKd As Integer                                    '/* Drehzahlregler differential
    Private m_inKp As Integer                                    '/* Drehzahlregler proportional
    Private m_inKi As Integer                                    '/* Drehzahlregler integral
    Private m_imMax As Integer                                   '/* max. Moment
    Private m_iH8Ver1 As Integer
    Private m_iH8Ver34 As Integer
    Private m_iGearFactHw As Integer                       '// Getriebeübersetzung
    Private m_iGearFactLw As Integer
    Private m_iFeedback As Integer                             ' // Feedback für Kreisbahnsatz
    ''' <summary>
    ''' VB array bounds give the upper index, so this array has 17 slots, indexed 0 to 16.
    ''' </summary>
    Private m_iSatz(16) As Integer
    Private m_Sentence As T_ProgrammsatzABL
    ''' <summary>
    ''' Both seven-slot arrays declared here are replaced in ParamInit by arrays holding the real
    ''' checkboxes, so these initial empty arrays are never used.
    ''' </summary>
    Private CheckBoxArrayA(6) As CheckBox
    Private CheckBoxArrayB(6) As CheckBox

    Private m_sDistUnit As String
    ''' <summary>
    ''' There are 17 flags, one per slot of m_iSatz, with the same 0 to 16 indexing.
    ''' </summary>
    Private m_bIsTBModify(16) As Boolean                      ' Wurde die TextBox verändert
    ''' <summary>
    ''' There are eight offsets. After the first two they step by 24, for example 16, 40, 64.
    ''' </summary>
    Private m_LineLoc() As Integer = New Integer(7) {0, 16, 40, 64, 88, 112, 136, 160}

    Private m_lGearFactor As Long
    Private m_iHwVersion As Integer

    ''' <summary>
    ''' The base page must be built first, then the controls, and only then ParamInit, which reads
    ''' and fills those controls.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        ParamInit()
    End Sub

    'Control overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on an explicit Dispose, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub ParamInit()
        ' Resource lookups use this base name within the assembly that contains this class.
        MyTextResource = New ResourceManager("ND30Cfg.ParamAblaufsteuerungSatzTexts", GetType(ParamSoftwareFlowControlSet).Assembly)
        ' Array index 0 to 6 matches the number ending each checkbox name, so an index maps
        ' straight to its control.
        CheckBoxArrayA = New CheckBox() {CB_GPOA0, CB_GPOA1, CB_GPOA2, CB_GPOA3, CB_GPOA4, CB_GPOA5, CB_GPOA6}
        CheckBoxArrayB = New CheckBox() {CB_GPOB0, CB_GPOB1, CB_GPOB2, CB_GPOB3, CB_GPOB4, CB_GPOB5, CB_GPOB6}
        'Registery oeffnen
        Try
            ' CreateSubKey opens the key, or creates it if it is missing. On a first run the value
            ' is absent, so GetValue returns the default 0.
            Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Ablaufsteuerung")
            'Wert aus Registry laden
            NUD_Satznummer.Value = CType(key.GetValue("Satznummer", 0), Integer)
            key.Close()
        Catch ex As Exception
            ' Any failure, such as registry access or a stored value outside the spinner's range,
            ' falls back to set 0 and is logged.
            NUD_Satznummer.Value = 0
            Map.logPrintf("ParamAblaufsteuerungSatz: Fail to read Registry!")
        End Try
    End Sub

    ''' <summary>
    ''' This returns True once the value is written. On any exception it logs the failure and
    ''' returns False.
    ''' </summary>
    Private Function WriteToRegistry() As Boolean
        Try
            Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Ablaufsteuerung")
            'Wert in Registry speichern
            key.SetValue("Satznummer", CInt(NUD_Satznummer.Value))
            key.Close()
        Catch ex As Exception
            Map.logPrintf("ParamAblaufsteuerungSatz: Fail to write Registry!")
            ' When this branch returns False, the key is not closed here.
            Return False
        End Try
        Return True
    End Function

End Class
'******************************************************************************
'*                                  THE  END                                  *
'******************************************************************************

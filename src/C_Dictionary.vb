' Holds the lookup tables of a drive configuration tool and converts between raw register values
' and display units. Shared rows describe hardware variants and speed ranges. Per-instance tables
' list every register with its address, data type, access type and minimum access level, and map
' error codes by range. The speed, ramp and position conversions all pick a unit from the gear
' factor (0, 4294967295 or a linear value) and rely on the bit, byte and word helpers at the end.
' New must run first: it fills the tables and derives the access level, which the register lookups
' use as a filter, from an XOR-encoded value in the current user's registry.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32
Imports System.Resources

''' <summary>
''' HwSpez and DrehzahlBereich are Shared, so every instance reads the same hardware and speed rows,
''' while the register table, error table and access level are built per instance in New.
''' </summary>
Public Class C_Dictionary

#Region "Datenbank"
    'ND3 Hardware Spezifikation
    Private Structure T_HwSpez
        ''' <summary>
        ''' One row per hardware variant, read only through the accessor functions below by its
        ''' array index. The trailing comments give the first row's values; the factor fields are
        ''' plain multipliers and nothing here converts them.
        ''' </summary>
        Public Bezeichnung As String
        Public Nennspannung As Double                       '= 230V 
        Public Spannungsfaktor As Double                    '= 1.78
        Public Phasenstromfaktor As Double                  '= 0.0589   'A/Bit
        Public Effektivstromfaktor As Double                '= 0.0345   'A/Bit
        Public Ballastfaktor As Double                      '= 3.125    
        Public EMKFaktor As Double                          '= 0.364
        Public Nennstrom As Double
        ''' <summary>
        ''' Arguments map positionally to the fields in declaration order, so each table row must
        ''' list Bezeichnung, Nennspannung, Spannungsfaktor, Phasenstromfaktor, Effektivstromfaktor,
        ''' Ballastfaktor, EMKFaktor and Nennstrom in exactly that order.
        ''' </summary>
        Public Sub New(ByVal sa As String, ByVal nb As Double, ByVal ca As Double, ByVal da As Double, ByVal ea As Double, ByVal fa As Double, ByVal ga As Double, ByVal ha As Double)
            Me.Bezeichnung = sa
            Me.Nennspannung = nb
            Me.Spannungsfaktor = ca
            Me.Phasenstromfaktor = da
            Me.Effektivstromfaktor = ea
            Me.Ballastfaktor = fa
            Me.EMKFaktor = ga
            Me.Nennstrom = ha
        End Sub
    End Structure
    ''' <summary>
    ''' The array index is the variant number callers pass to the accessors: eight rows, indices 0
    ''' to 7. Access is by index only, so rows 1 and 7, which share a name but not their current
    ''' factors, stay separate entries. Any index outside 0..7 makes the accessors return their
    ''' fallback values.
    ''' </summary>
    Private Shared HwSpez() As T_HwSpez = {New T_HwSpez("ND31-3202", 230, 1.78, 0.0589, 0.0345, 3.125, 0.364, 2), _
                                    New T_HwSpez("ND31-3204", 230, 1.78, 0.206, 0.1206, 6.25, 0.364, 4), _
                                    New T_HwSpez("ND31-3207", 230, 1.78, 0.206, 0.1206, 6.25, 0.364, 7), _
                                    New T_HwSpez("ND31-3212", 230, 1.78, 0.353, 0.206, 10, 0.364, 12), _
                                    New T_HwSpez("ND32-5605", 400, 3.1, 0.15, 0.0885, 18.75, 0.19, 5), _
                                   New T_HwSpez("ND32-5610", 400, 3.1, 0.3, 0.1769, 18.75, 0.19, 10), _
                                    New T_HwSpez("ND32-5620", 400, 3.1, 0.6, 0.354, 37.5, 0.19, 20), _
                                    New T_HwSpez("ND31-3204", 230, 1.78, 0.118, 0.069, 6.25, 0.364, 4)}
    ''' <summary>
    ''' One row per speed range. The constructor takes the two factors first and the maximum last,
    ''' the reverse of the field order, so table rows read (DrehzahlFaktor, RampenFaktor,
    ''' MaxDrehzahl).
    ''' </summary>
    Private Structure T_DrehzahlBereich
        Public MaxDrehzahl As Integer
        Public DrehzahlFaktor As Double                     '= *Umdrehung/Sek wird in der Applikation berechnet
        Public RampenFaktor As Double
        Public Sub New(ByVal da As Double, ByVal ea As Double, ByVal ga As Integer)
            Me.DrehzahlFaktor = da
            Me.RampenFaktor = ea
            Me.MaxDrehzahl = ga
        End Sub
    End Structure
    ''' <summary>
    ''' Two ranges, indices 0 and 1. Row 1's speed factor is four times row 0's (4 × 0.223517 =
    ''' 0.894068) and its ramp factor a quarter (0.1466 / 4 = 0.03665). SpeedDisplay multiplies by
    ''' the speed factor and RmpDisplay divides by the ramp factor, so in range 1 both show a raw
    ''' value four times larger than in range 0.
    ''' </summary>
    Private Shared DrehzahlBereich() As T_DrehzahlBereich = {New T_DrehzahlBereich(0.223517, 0.1466, 26843), _
                                                     New T_DrehzahlBereich(0.894068, 0.03665, 20134)}

    'ND3 Register-Datenbank
Public Structure RegisterDefinition
        ''' <summary>
        ''' One register: Adress is its address in the device, RegClass the lowest access level that
        ''' may see it, Type the display format and Access what may be done with it. Lookups return
        ''' a row only when RegClass is less than or equal to the caller's key.
        ''' </summary>
        Public Name As String
        Public Adress As Integer
        Public RegClass As E_AccessLevel
        Public Type As E_DataType
        Public Access As E_AccessType
        Public Sub New(ByVal n As String, ByVal a As Integer, ByVal c As E_AccessLevel, ByVal t As E_DataType, ByVal at As E_AccessType)
            Me.Name = n
            Me.Adress = a
            Me.RegClass = c
            Me.Type = t
            Me.Access = at
        End Sub
        ''' <summary>
        ''' Storage width in bits for the data type. DEGREE12 is stored in 16 bits, so its width
        ''' differs from the number in its name. Every E_DataType member is covered; only a value
        ''' outside the enum would fall through and, with Option Strict Off, return the default 0.
        ''' </summary>
        Public Function RegSize() As Integer
            Select Case Me.Type
                Case E_DataType.BIT8, E_DataType.HEX8, E_DataType.SIGNED8, E_DataType.UNSIGNED8, E_DataType.DEGREE8
                    Return 8
                Case E_DataType.BIT16, E_DataType.HEX16, E_DataType.SIGNED16, E_DataType.UNSIGNED16, E_DataType.DEGREE12, E_DataType.DEGREE16
                    Return 16
                Case E_DataType.HEX32, E_DataType.SIGNED32
                    Return 32
            End Select
        End Function
End Structure
#End Region

    'Public Variables
    Public sErrorPreText As String
    ''' <summary>
    ''' Both prefixes are assigned in New and are public fields, so callers see these defaults
    ''' unless they overwrite them.
    ''' </summary>
    Public sWarningPreText As String
    ''' <summary>
    ''' Created at the end of New with this instance, after the tables and the access level exist.
    ''' </summary>
    Public DiaReg As DialogRegister
    Public MostImptReg() As String

    'Private Variables
    Private UserAccessLevel As E_AccessLevel
    'ND3 Fehlercode-Datenbank
    Private FehlerCode() As T_ErrUndWarnCode
    ''' <summary>
    ''' Register table built in New. Row 0 is a placeholder named "---" that every lookup returns on
    ''' failure; the search loops start at index 1, so it is never matched by name or address.
    ''' </summary>
    Private Datenbank() As RegisterDefinition
    ''' <summary>
    ''' Inclusive code range CodeNrStr..CodeNrEnd with its description; FehlerCodeSolve scans the
    ''' rows in order and returns the first range that contains the masked code.
    ''' </summary>
    Private Structure T_ErrUndWarnCode
        Public CodeNrStr As Integer
        Public CodeNrEnd As Integer
        Public Beschreibung As String
        Public Sub New(ByVal a As Integer, ByVal b As Integer, ByVal c As String)
            Me.CodeNrStr = a
            Me.CodeNrEnd = b
            Me.Beschreibung = c
        End Sub
    End Structure

#Region "Enumerations"
    ''' <summary>
    ''' Levels are compared numerically: a register is visible when its RegClass is at most the
    ''' caller's key, so 2 sees every row, 1 sees protected and public rows and 0 only public ones.
    ''' PRIVATE_OBJECTS and FACTORY share the value 2 and select the same rows.
    ''' </summary>
    Public Enum E_AccessLevel As Integer
        PRIVATE_OBJECTS = 2
        FACTORY = 2
        REG_PROTECTED = 1
        REG_PUBLIC = 0
    End Enum
    ''' <summary>
    ''' Register rows use only READ_WRITE, READ_ONLY and WRITE_ONLY. READ_POSSIBLE, WRITE_POSSIBLE
    ''' and ALL serve as query modes for RegisterByAddress, where each matches several access types
    ''' at once.
    ''' </summary>
    Public Enum E_AccessType As Integer
        READ_WRITE = 0
        READ_ONLY = 1
        READ_POSSIBLE = 2
        WRITE_ONLY = 3
        WRITE_POSSIBLE = 4
        ALL = 5
    End Enum
    ''' <summary>
    ''' The number in each name is the width of the display format; RegSize gives the storage width,
    ''' which differs only for DEGREE12.
    ''' </summary>
    Public Enum E_DataType As Integer
        BIT8 = 0
        BIT16 = 1
        HEX8 = 2
        HEX16 = 3
        HEX32 = 4
        SIGNED8 = 5
        SIGNED16 = 6
        SIGNED32 = 7
        UNSIGNED8 = 8
        UNSIGNED16 = 9
        DEGREE8 = 10
        DEGREE12 = 11
        DEGREE16 = 12
    End Enum
#End Region

#Region "Public Methods"
    'Konstruktor: Register- und Fehlercode-Datenbank, Tooltip-Texte, Zugriffsrecht und Registerauswahl
    Public Sub New()
        ' Rows after the placeholder run in ascending address order, but several addresses occur
        ' twice: a wide register and its parts (H8Version with H8Ver1, Getriebefaktor with
        ' GetrFaktHw, LifeTick with T0), or two registers with different access (RODin and Ize2 at
        ' &HC402, TrcOffset and AkStatus at &HFE2C). Lookups are linear, so the row listed first
        ' at an address is what RegisterByAddress returns for ALL. Names are matched as whole
        ' strings, so "•Rampe+" and "Rampe+" are separate registers at different addresses.
        Datenbank = New RegisterDefinition() {New RegisterDefinition("---", 0, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("RODSR", &H0000, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ASICNr", &H0001, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Mod2", &H0002, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("Mod3", &H0003, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("Mod4", &H0004, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("Mod5", &H0005, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("PioLS", &H0006, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("H8Version", &H0110, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8Ver1", &H0110, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8Ver2", &H0111, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8VerDatum", &H0112, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8Ver3", &H0112, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8Ver4", &H0113, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("H8VerNr", &H0118, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Tabelle", &H01E0, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Referenz", &H01E4, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("FeinInterp", &H01E8, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Dummy", &H01EA, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("AnIn2Prg", &H01EC, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("RefMode", &H01EE, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("OnlinePos", &H01F0, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("IEff2", &HC01A, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrStdAktiv2", &HC02C, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrStdPassiv2", &HC02E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrMinAktiv2", &HC030, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrMinPassiv2", &HC031, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("COFF", &HC032, E_AccessLevel.REG_PROTECTED, E_DataType.HEX32, E_AccessType.READ_WRITE), _
            New RegisterDefinition("StzBasis", &HC048, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Getriebefaktor", &HC04E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX32, E_AccessType.READ_WRITE), _
            New RegisterDefinition("GetrFaktHw", &HC04E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("GetrFaktLw", &HC050, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AutoKomm", &HC052, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("NodeID", &HC0EE, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ExeFunktion", &HC0EF, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CEC", &HC400, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("PCEC", &HC401, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("RODin", &HC402, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Ize2", &HC402, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("Ize3", &HC403, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("BalCnt", &HC404, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("GpIn8_15", &HC405, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("AIOH", &HC40C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("StzFunktion", &HD030, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzMode", &HD031, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzPosHw", &HD032, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzPosLw", &HD034, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzFeldbus", &HD048, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzNext", &HD049, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("StzStatus", &HD192, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("KennungPS1", &HF000, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("KennungPS2", &HF001, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("UZK", &HF007, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ISR", &HF008, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SR", &HF00B, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANBTR0", &HFCE8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANBTR1", &HFCE9, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Fehler", &HFE00, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ScpLaenge", &HFE02, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpAdr1", &HFE04, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpAdr2", &HFE06, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpAdrTrg", &HFE08, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("GPO", &HFE0A, E_AccessLevel.REG_PUBLIC, E_DataType.BIT16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Warnung", &HFE10, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("FISollwert", &HFE1A, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("TrcZeiger", &HFE2A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("TrcOffset", &HFE2C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AkStatus", &HFE2C, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("TabStart", &HFE3A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANInp1H", &HFE3C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp1L", &HFE3D, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp2H", &HFE3E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp2L", &HFE3F, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp3H", &HFE40, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp3L", &HFE41, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp4H", &HFE42, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANInp4L", &HFE43, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SinEncMon", &HFE44, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("nSollLage", &HFE46, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SollwertPrg", &HFE4C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("psUmdr", &HFE4E, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("psLage", &HFE50, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnIn1Spg", &HFE5A, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("AnIn1", &HFE5C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("mSoll", &HFE5E, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Sollwert", &HFE60, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nSoll", &HFE62, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("nist", &HFE68, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("PolRauCmd", &HFE6E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("SchleppMaxIst", &HFE72, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("BallastLast", &HFE78, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("LageIst", &HFE7C, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("UmdrIst", &HFE7E, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SerNr", &HFE84, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SerNr0", &HFE84, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SerNr1", &HFE85, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SerNr2", &HFE86, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("HwVersion", &HFE8B, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("RSTD", &HFE8C, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RCTD", &HFE8D, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("BetrStdAktiv", &HFE92, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrStdPassiv", &HFE94, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrMinAktiv", &HFE96, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("BetrMinPassiv", &HFE97, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Steuerbits", &HFEA0, E_AccessLevel.REG_PUBLIC, E_DataType.BIT16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FrgSPS", &HFEA2, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FrgInit", &HFEA4, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•LageSollExt", &HFEA6, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•Rampe+", &HFEA8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•Rampe-", &HFEAA, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Frg512us", &HFEAE, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•FILage", &HFEB0, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•CANControl", &HFEB2, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("BremseT1", &HFEB4, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("BremseT2", &HFEB5, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•FForward", &HFEB6, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FrgnSoll", &HFEB8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•mMax", &HFEBA, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•mSoll", &HFEBC, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•Sollwert", &HFEBE, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•GPO", &HFEC2, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•SchRampe", &HFEC4, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("GPOMaske", &HFEC7, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Frg512usA", &HFEC8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Frg512usB", &HFECA, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•FIUmdr", &HFECC, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Frg102us", &HFECE, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANIDLSB", &HFED2, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("dLage", &HFED4, E_AccessLevel.REG_PROTECTED, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Window", &HFED8, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RefIst1", &HFEDA, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RefIst2", &HFEDC, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RefV1", &HFEDE, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RefV2", &HFEE0, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RODinM", &HFEE2, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nMax", &HFEE4, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("psV0", &HFEE6, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Tcycle", &HFEEA, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANServiceSel", &HFEEC, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("MotModell", &HFEEF, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("PhiP0", &HFEF0, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnIn1Offset", &HFEF2, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ImpZahl", &HFEF4, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nSollFilter", &HFEF6, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Polpaare", &HFEF7, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("IKpKi", &HFEF8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("IKp", &HFEF8, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("IKi", &HFEF9, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Rampe+", &HFEFA, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Rampe-", &HFEFC, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("SchRampe", &HFEFE, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("InitIOM1", &HFF00, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("MaxMotTemp", &HFF01, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ResolvKomp", &HFF02, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("EMK0", &HFF03, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("NBInit", &HFF04, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Feedback", &HFF05, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FICSR", &HFF06, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Bank", &HFF07, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveBit8", &HFF08, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANSlaveB0", &HFF09, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB1", &HFF0A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB2", &HFF0B, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB3", &HFF0C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB4", &HFF0D, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB5", &HFF0E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB6", &HFF0F, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlaveB7", &HFF10, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANCfg", &HFF11, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•AnOut2", &HFF12, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnOut2Fakt", &HFF14, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnOut2Offs", &HFF15, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANTimeout", &HFF16, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FKSteuerung", &HFF17, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("PolAbstand", &HFF1A, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ImpLaenge", &HFF1C, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("KomLaenge", &HFF1E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnOutConfig", &HFF20, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("TempKonfig", &HFF21, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnIn2Fakt", &HFF22, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnIn2Offset", &HFF23, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("•AnOut1", &HFF24, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnOut1Offs", &HFF26, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnOut1Fakt", &HFF27, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("FrgLageIst", &HFF28, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Betriebsart", &HFF2A, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("SchleppMax", &HFF2C, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("I2T", &HFF2E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("LKd", &HFF2F, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("LKp", &HFF30, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nKd", &HFF31, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nKp", &HFF32, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nKi", &HFF33, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Ballast", &HFF34, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("IMotMax", &HFF35, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("mMax", &HFF36, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANService", &HFF38, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANMaster", &HFF39, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANSlave", &HFF3A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("CANTime", &HFF3B, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("Freigabe0", &HFF3C, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("SwVersion", &HFF3D, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("AnIn1Fakt", &HFF3E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("nFilter", &HFF3F, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("NBControl", &HFF52, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("MotTemp", &HFF54, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("AutResponse", &HFF57, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.WRITE_ONLY), _
            New RegisterDefinition("AnIn2", &HFF66, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SchleppLage", &HFF68, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SchleppUmdr", &HFF6A, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ISystem", &HFF6E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("psStatus", &HFF76, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("RefStatus", &HFF79, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpStatus", &HFF7A, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpTimer", &HFF7C, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpDelay", &HFF7D, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpMaske", &HFF7E, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ScpLevel", &HFF7F, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
            New RegisterDefinition("ScpDaten", &HFF83, E_AccessLevel.REG_PUBLIC, E_DataType.HEX32, E_AccessType.READ_ONLY), _
            New RegisterDefinition("GpioFF84", &HFF84, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("PCR", &HFF86, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("PSR", &HFF87, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Phi", &HFF88, E_AccessLevel.REG_PROTECTED, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
            New RegisterDefinition("ASICVer", &HFFB3, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("GpioFFB7", &HFFB7, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("GpioFFBB", &HFFBB, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("GpIn0_7", &HFFBF, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("GpioFFC1", &HFFC1, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("AnIn2Spg", &HFFE2, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("Status", &HFFF2, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("CANControl", &HFFF3, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("SPSControl", &HFFF4, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("LifeTick", &HFFF8, E_AccessLevel.REG_PUBLIC, E_DataType.HEX32, E_AccessType.READ_ONLY), _
            New RegisterDefinition("T0", &HFFF8, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("T1", &HFFF9, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("T2", &HFFFA, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("T3", &HFFFB, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
            New RegisterDefinition("T4", &HFFFC, E_AccessLevel.PRIVATE_OBJECTS, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY)}
        ' Each range spans &H100 codes. FehlerCodeSolve masks codes to 12 bits before matching, so
        ' only &H100..&H7FF can hit a row; anything below &H100 or from &H800 upward falls back to
        ' a hex string.
        FehlerCode = New T_ErrUndWarnCode() {New T_ErrUndWarnCode(&H100, &H1FF, "Power stage / DC link"), _
            New T_ErrUndWarnCode(&H200, &H2FF, "Motor current / I2t / temperature"), _
            New T_ErrUndWarnCode(&H300, &H3FF, "Feedback / encoder"), _
            New T_ErrUndWarnCode(&H400, &H4FF, "Tracking error"), _
            New T_ErrUndWarnCode(&H500, &H5FF, "Field bus / CAN"), _
            New T_ErrUndWarnCode(&H600, &H6FF, "Limit switch"), _
            New T_ErrUndWarnCode(&H700, &H7FF, "Program / flow control")}
        sErrorPreText = "Error: "
        sWarningPreText = "Warning: "
        ' Reads the stored access code from the registry now, so UserAccessLevel reflects it from
        ' the start; ChangeCurrentPassWord calls this again only on its non-dialog path.
        UpdateMaxKeyLevel()
        ' Created last, so the register table and the access level are already filled when
        ' DialogRegister receives this instance.
        DiaReg = New DialogRegister(Me)
    End Sub

    'Liefert die aktuelle Kultur ein oder zweistellig
    Public Function CurCulture() As String
        ' Two-letter language code of the thread's UI culture, lowercased, e.g. "de" for a German
        ' UI culture, regardless of region.
        Return System.Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName.ToLower
    End Function
    'Zugriffsroutine auf ND TypSpezifische Daten
    Public Function Bezeichnung(ByVal i As Integer) As String
        ' Any exception, including an index outside 0..7, yields a placeholder name instead of
        ' propagating, so callers always get a string.
        Try : Return HwSpez(i).Bezeichnung
        Catch ex As Exception : Return "ND3?-????"
        End Try
    End Function
    ''' <summary>
    ''' Nennspannung and Nennstrom fall back to 0 on a bad index, while every factor accessor here
    ''' and for the speed ranges falls back to 1, so a conversion that multiplies or divides by a
    ''' factor passes the raw value through instead of failing.
    ''' </summary>
    Public Function Nennspannung(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Nennspannung
        Catch ex As Exception : Return 0
        End Try
    End Function
    Public Function Spannungsfaktor(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Spannungsfaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function Phasenstromfaktor(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Phasenstromfaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function Effektivstromfaktor(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Effektivstromfaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function Ballastfaktor(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Ballastfaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function EMKFaktor(ByVal i As Integer) As Double
        Try : Return HwSpez(i).EMKFaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function Nennstrom(ByVal i As Integer) As Double
        Try : Return HwSpez(i).Nennstrom
        Catch ex As Exception : Return 0
        End Try
    End Function
    'Zugriffsroutine auf ND TypSpezifische Daten
    Public Function MaxDrehzahl(ByVal i As Integer) As Double
        ' The Integer field is widened to Double; a bad range index gives 0.
        Try : Return DrehzahlBereich(i).MaxDrehzahl
        Catch ex As Exception : Return 0
        End Try
    End Function
    Public Function DrehzahlFaktor(ByVal i As Integer) As Double
        Try : Return DrehzahlBereich(i).DrehzahlFaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    Public Function RampenFaktor(ByVal i As Integer) As Double
        Try : Return DrehzahlBereich(i).RampenFaktor
        Catch ex As Exception : Return 1
        End Try
    End Function
    'Berechnet den wahren Drehzahlwert aus der Hex-Darstellung
    Public Function SpeedDisplay(ByVal iSpdHex As Integer, ByVal iIndex As Integer, ByVal iGetriebeFaktor As Int64, Optional ByVal bUmdr As Boolean = False) As Double
        ' Converts a raw 16-bit speed register to display units. The raw value is first made
        ' signed, then scaled by the range factor. With bUmdr the result stops there; otherwise it
        ' is multiplied by a unit factor taken from the gear factor and divided by 60. The same
        ' three-way gear-factor choice appears in every speed, ramp and position conversion here,
        ' so a new unit must be added to all of them.
        Dim iSpdDec As Double
        Dim unKpGf As Double
        ' Example: raw &HFFFF becomes -1, and times 0.223517 for range 0 gives -0.223517; raw 1000
        ' in range 1 gives 894.068.
        iSpdDec = Unsign2Sign(16, iSpdHex) * DrehzahlFaktor(iIndex)
        If bUmdr Then Return iSpdDec
        ' Gear factor 0 selects 360, the value 4294967295 (all 32 bits set) selects 65536, and any
        ' other value is divided by 500000, e.g. 5000000 gives 10.
        Select Case iGetriebeFaktor
            Case 0 : unKpGf = 360
            Case System.Convert.ToInt64(4294967295) : unKpGf = 65536
            Case Else : unKpGf = iGetriebeFaktor / 500000
        End Select
        ' Continuing the example: 894.068 with gear factor 0 gives 894.068 × 360 / 60 = 5364.408.
        Return iSpdDec * unKpGf / 60
    End Function
    'Berechnet die Hex-Darstellung einer Drehzahl aus einem Double
    Public Function SpeedDisplayInHex(ByVal dSpdDbl As Double, ByVal iIndex As Integer, ByVal iGetriebeFaktor As Int64, Optional ByVal bUmdr As Boolean = False) As Integer
        ' Inverse of SpeedDisplay: divides by the range factor, then multiplies by 60 and divides
        ' by the unit factor. Example: 5364.408 in range 1 with gear factor 0 gives 5364.408 /
        ' 0.894068 = 6000, then 6000 × 60 / 360 = 1000, the raw value the forward example began
        ' with. The result is signed and limited to -32767..32767; it is not masked to 16 bits
        ' here.
        Dim iSpdDec As Double = dSpdDbl / DrehzahlFaktor(iIndex)
        Dim unKpGf As Double
        Dim iReturn As Integer
        If bUmdr Then
            'Rundung auf 1min-1, da in der Steuerung nur ganze min-1 verwendet werden
            iReturn = System.Math.Round(iSpdDec)
            ' The limits are symmetric, so -32768, the lowest 16-bit signed value, is never
            ' returned.
            If iReturn > 32767 Then : Return 32767
            ElseIf iReturn < -32767 Then : Return -32767
            Else : Return iReturn
            End If
        End If
        Select Case iGetriebeFaktor
            Case 0 : unKpGf = 360
            Case System.Convert.ToInt64(4294967295) : unKpGf = 65536
            Case Else : unKpGf = iGetriebeFaktor / 500000
        End Select
        ' Same gear-factor choice as in SpeedDisplay, applied in reverse before rounding and
        ' before the same clamp.
        iReturn = System.Math.Round(iSpdDec * 60 / unKpGf)
        If iReturn > 32767 Then : Return 32767
        ElseIf iReturn < -32767 Then : Return -32767
        Else : Return iReturn
        End If
    End Function

    ''' <summary>
    ''' Converts a raw ramp register to display units. Unlike SpeedDisplay, the raw value is divided
    ''' by the range's ramp factor and gets no sign conversion, so it is read as unsigned. Example:
    ''' raw 100 in range 0 gives 100 / 0.1466 ≈ 682.13, and with gear factor 0 that becomes 682.13 ×
    ''' 360 / 60 ≈ 4092.77.
    ''' </summary>
    Public Function RmpDisplay(ByVal iRmpHex As Integer, ByVal iIndex As Integer, ByVal iGetriebeFaktor As Int64, Optional ByVal bUmdr As Boolean = False) As Double
        Dim iRmpDec As Double
        Dim unKpGf As Double
        iRmpDec = iRmpHex / RampenFaktor(iIndex)
        If bUmdr Then Return iRmpDec
        Select Case iGetriebeFaktor
            Case 0 : unKpGf = 360
            Case System.Convert.ToInt64(4294967295) : unKpGf = 65536
            Case Else : unKpGf = iGetriebeFaktor / 500000
        End Select
        Return iRmpDec * unKpGf / 60
    End Function
    Public Function RmpDispl2Hex(ByVal dRmpDbl As Double, ByVal iIndex As Integer, ByVal iGetriebeFaktor As Int64, Optional ByVal bUmdr As Boolean = False) As Integer
        ' Inverse of RmpDisplay, multiplying by the ramp factor. Example: 4092.77 in range 0 gives
        ' about 600, and with gear factor 0, 600 × 60 / 360 = 100, the raw value again. Results
        ' are limited to 0..65535, the unsigned 16-bit range, so negative input gives 0.
        Dim iRmpDec As Double = dRmpDbl * RampenFaktor(iIndex)
        Dim unKpGf As Double
        If bUmdr Then
            'Rundung auf 1min-1, da in der Steuerung nur ganze min-1 verwendet werden
            If iRmpDec > 65535 Then : Return 65535
            ElseIf iRmpDec < 0 Then : Return 0
            Else : Return System.Math.Round(iRmpDec)
            End If
        End If
        Select Case iGetriebeFaktor
            Case 0 : unKpGf = 360
            Case System.Convert.ToInt64(4294967295) : unKpGf = 65536
            Case Else : unKpGf = iGetriebeFaktor / 500000
        End Select
        ' Clamping runs on the unrounded value and rounding comes last, so 65535.3 clamps to 65535
        ' and -0.3 becomes 0.
        iRmpDec = iRmpDec * 60 / unKpGf
        If iRmpDec > 65535 Then : Return 65535
        ElseIf iRmpDec < 0 Then : Return 0
        Else : Return System.Math.Round(iRmpDec)
        End If
    End Function

    ''' <summary>
    ''' Formats a 32-bit position, passed as an Int64 that holds the raw bit pattern, as signed
    ''' text. The sign is split off first; the magnitude is then shown as degrees for gear factor 0,
    ''' as raw increments for 4294967295, or as millimetres for a linear gear factor. bWithUnit
    ''' appends the unit text, and bWithRotation changes only the degree form.
    ''' </summary>
    Public Function PosDisplay(ByVal iPos32 As Int64, ByVal iGetriebeFaktor As Int64, Optional ByVal bWithUnit As Boolean = False, Optional ByVal bWithRotation As Boolean = False) As String
        Dim unKpGf, dDistance As Double
        Dim strPosString As String = "?"
        'Vorzeichen auseinandernehmen
        If (iPos32 And &H80000000&) > 0 Then
            ' Two's complement negation within 32 bits: &HFFFF0000 becomes &H0000FFFF + 1 = 65536,
            ' with a "-" prefix. Every path sets "+" or "-", so the initial "?" never survives.
            iPos32 = (iPos32 Xor &HFFFFFFFF&) + 1
            strPosString = "-"
        Else
            strPosString = "+"
        End If

        'Messen des zurückgelegten Weges die Einheit des zurückgelegten Weges
        'wird von der Drehmechanik(Kugelrollspindel) bestimmt
        If iGetriebeFaktor = 0 Then
            'Rotatorische Kugelrollspindel
            If bWithRotation Then
                ' The high word is shown as whole turns and the low word as the angle within a
                ' turn; 0.0054931640625 equals 360 / 65536. Continuing the example, 65536 has high
                ' word 1 and low word 0, giving "-1 # 000.00".
                strPosString += (HighWordofInteger(iPos32)).ToString("0") + " # " + (0.0054931640625 * LowWordofInteger(iPos32)).ToString("000.00")

            Else
                ' Without the turn split, the whole magnitude is scaled by 360 / 65536: 65536
                ' gives "360.000", so one turn equals 65536 counts here.
                strPosString += (360 * iPos32 / 65536).ToString("0.000")

            End If

            If bWithUnit = True Then
                strPosString += " °"
            End If

        ElseIf iGetriebeFaktor = System.Convert.ToInt64(4294967295) Then
            '1 Umdrehung hat 4000 Schritte (400 Schritte + Schrittmotor 1/16 des Schrittes dazwichenschalten)
            strPosString += iPos32.ToString("0")
            If bWithUnit = True Then
                strPosString += " Inc"
            End If

        Else
            'Lineare Kugelrollspindel
            unKpGf = iGetriebeFaktor / 500000
            ' Distance = counts × (gear factor / 500000) / 65536. Example: gear factor 5000000
            ' gives 10, and 65536 counts give 10, formatted as "+10.000000".
            dDistance = iPos32 * unKpGf / 32768 / 2
            ' The check runs on the magnitude because the sign was split off, so a distance above
            ' 10000 in either direction switches to exponential format.
            If (dDistance > 10000) Then
                strPosString += dDistance.ToString("E")
            Else
                strPosString += dDistance.ToString("0.000000")
            End If

            If bWithUnit = True Then
                strPosString += " mm"
            End If
        End If
        Return strPosString
    End Function
    ''' <summary>
    ''' Inverse of PosDisplay for the numeric part. CDbl follows the current culture and raises on
    ''' non-numeric text, which nothing here catches. Degrees scale by 65536 / 360 (90 gives 16384),
    ''' increments are rounded as they are, and linear distances scale by 65536 / (gear factor /
    ''' 500000), so "10" with gear factor 5000000 gives 65536. Negative positions come back as
    ''' negative Int64 values, and the result is limited to ±2147483647.
    ''' </summary>
    Public Function PosDispl2Hex(ByVal sPos As String, ByVal iGetriebeFaktor As Int64) As Int64
        Dim unKpGf As Double
        Dim iPosDez As Double = CDbl(sPos)
        Dim iPosHex As Int64
        If iGetriebeFaktor = 0 Then
            'Rotatorische Kugelrollspindel
            iPosHex = System.Math.Round(iPosDez * 65536 / 360)
        ElseIf iGetriebeFaktor = System.Convert.ToInt64(4294967295) Then
            '1 Umdrehung hat 4000 Schritte (400 Schritte + Schrittmotor 1/16 des Schrittes dazwichenschalten)
            iPosHex = System.Math.Round(iPosDez)
        Else
            'Lineare Kugelrollspindel
            unKpGf = iGetriebeFaktor / 500000
            iPosHex = System.Math.Round(iPosDez * 2 * 32768 / unKpGf)
        End If
        If iPosHex > 2147483647 Then : iPosHex = 2147483647
        ElseIf iPosHex < -2147483647 Then : iPosHex = -2147483647
        End If
        Return iPosHex
    End Function

    '''<summary>
    '''Wertet die H8 Versionnummer aus
    '''</summary>
    Public Function GetH8SwVersion(ByVal iH8Ver As Integer) As Integer
        ' Keeps bits 0..23 of the raw value: byte 2 (bits 16..23) becomes the high word and the
        ' low word stays, so the top byte is dropped. Example: &H12345678 gives &H34 and &H5678,
        ' combined as &H345678.
        Dim iInt, iRevision As Integer
        iInt = ByteNofInteger(iH8Ver, 2)
        iRevision = LowWordofInteger(iH8Ver)
        Return IntegerFromWords(iInt, iRevision)
    End Function

    ''' <summary>
    ''' Linear search from row 1 for a name match among the rows the key may see. A register that
    ''' exists but needs a higher level returns the same placeholder as an unknown name. The
    ''' placeholder is recognisable by its Name "---"; its address 0 also belongs to RODSR, so the
    ''' address alone does not reveal a miss.
    ''' </summary>
    Public Function RegisterByName(ByVal name As String, ByVal Key As E_AccessLevel) As RegisterDefinition
        Dim i As Integer
        For i = 1 To Datenbank.Length - 1
            If Datenbank(i).RegClass <= Key Then
                ' Every name in the table is distinct, so the first visible match is the only one.
                If Datenbank(i).Name = name Then : Return Datenbank(i)
                End If
            End If
        Next
        Return Datenbank(0)
    End Function
    ''' <summary>
    ''' Filters by address and key, then by access according to DesAccessType. READ_WRITE, READ_ONLY
    ''' and WRITE_ONLY require exactly that access, READ_POSSIBLE accepts READ_ONLY or READ_WRITE,
    ''' and WRITE_POSSIBLE accepts WRITE_ONLY or READ_WRITE. Example at &amp;HC402: READ_POSSIBLE
    ''' returns RODin at any key, while WRITE_POSSIBLE returns Ize2 only with a key of at least
    ''' REG_PROTECTED and the placeholder below that.
    ''' </summary>
    Public Function RegisterByAddress(ByVal Addr As Integer, ByVal Key As E_AccessLevel, Optional ByVal DesAccessType As E_AccessType = E_AccessType.ALL) As RegisterDefinition
        Dim i As Integer
        Select Case DesAccessType
            ' ALL returns the first visible row at the address in table order, e.g. Getriebefaktor
            ' (HEX32) rather than GetrFaktHw at &HC04E, and LifeTick rather than T0 at &HFFF8.
            Case E_AccessType.ALL
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then : Return Datenbank(i)
                        End If
                    End If
                Next
            Case E_AccessType.READ_WRITE, E_AccessType.READ_ONLY, E_AccessType.WRITE_ONLY
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then
                            If DesAccessType = Datenbank(i).Access Then : Return Datenbank(i)
                            End If
                        End If
                    End If
                Next
            Case E_AccessType.READ_POSSIBLE
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then
                            If Datenbank(i).Access = E_AccessType.READ_ONLY Or Datenbank(i).Access = E_AccessType.READ_WRITE Then
                                Return Datenbank(i)
                            End If
                        End If
                    End If
                Next

            Case E_AccessType.WRITE_POSSIBLE
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then
                            If Datenbank(i).Access = E_AccessType.WRITE_ONLY Or Datenbank(i).Access = E_AccessType.READ_WRITE Then
                                Return Datenbank(i)
                            End If
                        End If
                    End If
                Next

        End Select
        ' Every E_AccessType value has a branch above, so this is reached only when no visible row
        ' matched.
        Return Datenbank(0)
    End Function
    ''' <summary>
    ''' Returns the row at index only when it exists and the key may see it. Index 0 is in range and
    ''' returns the placeholder itself, so a caller looping over 0..RegisterCount() - 1 gets the
    ''' placeholder at index 0 and at every hidden row.
    ''' </summary>
    Public Function RegisterByIndex(ByVal index As Integer, ByVal Key As E_AccessLevel) As RegisterDefinition
        If index >= 0 And index < Datenbank.Length Then
            If Datenbank(index).RegClass <= Key Then Return Datenbank(index)
        End If
        Return Datenbank(0)
    End Function
    ''' <summary>
    ''' Counts the placeholder too, so real registers occupy indices 1 to RegisterCount() - 1.
    ''' </summary>
    Public Function RegisterCount() As Integer
        Return Datenbank.Length
    End Function
    '---------------------Ueberpruefung Schreibrecht---------------------------------------
    Private Sub UpdateMaxKeyLevel()
        ' Maps the stored access code to a level: one fixed code gives REG_PROTECTED, a second
        ' gives PRIVATE_OBJECTS, and anything else gives REG_PUBLIC, including the empty string
        ' from a missing or unreadable entry. GetCurrentUserLevel applies the same mapping as
        ' plain integers, so both must change together.
        Dim sZgff As String = GetCurrentPassWord()
        Select Case sZgff
            Case "ND30EXPERT" : UserAccessLevel = E_AccessLevel.REG_PROTECTED
            Case "SUPERNOVO" : UserAccessLevel = E_AccessLevel.PRIVATE_OBJECTS
            Case Else : UserAccessLevel = E_AccessLevel.REG_PUBLIC
        End Select
    End Sub
    '---------------------Abrufen Passwort-------------------------------------------------
    Public Function GetCurrentPassWord() As String
        ' Reads the encoded access code from the current user's registry and decodes it.
        ' CreateSubKey opens the key or creates it when it is missing, so a first run finds no
        ' value and falls back to empty; any registry exception also leads to empty.
        Dim r As RegistryKey
        Dim sZgff, sTeil, sRetVal As String
        Dim i As Integer
        Try
            r = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            sRetVal = r.GetValue("ZgffRcht", String.Empty).ToString
            r.Close()
        Catch ex As Exception
            sRetVal = String.Empty
        End Try
        ' PasswordDecryption returns empty for anything that is not exactly 32 characters, so an
        ' empty or malformed stored value decodes to an empty code.
        sZgff = PasswordDecryption(sRetVal)
        ' PasswordEncryption pads codes with "*" to 16 characters, so the decoded text is cut at
        ' the first "*": a 10-character code with six pad characters comes back as its 10
        ' characters. A code that itself contains "*" is cut there as well.
        i = sZgff.IndexOf("*")
        'Stern im Passwort, dann schneide ab
        If i <> -1 Then
            sTeil = sZgff.Substring(0, i)
            sZgff = sTeil
        End If
        Return sZgff
    End Function

    '---------------------Neues Zugriffsrecht eingeben-------------------------------------
    Public Function ChangeCurrentPassWord(ByVal UseDialog As Boolean) As Boolean
        ' With UseDialog, the user enters a code, which is uppercased, encoded and stored. A
        ' message shows which level it unlocks or that it is wrong, but the encoded value is
        ' stored in either case, and True means only that the write succeeded. Without UseDialog,
        ' a fixed default code that matches neither level is stored and the level is refreshed,
        ' giving REG_PUBLIC. False means the dialog was cancelled, encoding failed or the registry
        ' write raised.
        Dim dlgPassword As DialogPassword = New DialogPassword
        Dim dlgResult As DialogResult
        Dim r As RegistryKey
        ' Message texts come from the MessageMBX resource in this assembly, under the keys
        ' WrongPswd, PswdText, Lev1Access and Lev2Access.
        Dim rm As ResourceManager = New ResourceManager("ND30Cfg.MessageMBX", GetType(C_Dictionary).Assembly)
        If UseDialog Then
            dlgResult = dlgPassword.MyShowDialog()
            If dlgResult = Windows.Forms.DialogResult.OK Then
                Dim sZgff As String = dlgPassword.ReadEnteredPswd
                ' Uppercasing makes the entry case-insensitive, since the level checks compare
                ' against uppercase codes.
                sZgff = sZgff.ToUpper()
                Dim sZg As String = PasswordEncryption(sZgff)
                'Verifizieren
                If String.Compare(sZg, String.Empty) = 0 Then
                    ' An empty encoding means the key value "a" is missing, malformed or fails its
                    ' checksum; in that case nothing is stored.
                    MessageBox.Show(rm.GetString("WrongPswd"), rm.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Return False
                Else
                    ' This choice only selects the message; an unrecognised code still reaches the
                    ' registry write below and later maps to REG_PUBLIC.
                    Select Case sZgff
                        Case "ND30EXPERT"
                            MessageBox.Show(rm.GetString("Lev1Access"), rm.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Case "SUPERNOVO"
                            MessageBox.Show(rm.GetString("Lev2Access"), rm.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Case Else
                            MessageBox.Show(rm.GetString("WrongPswd"), rm.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End Select
                End If
                ' This branch does not call UpdateMaxKeyLevel, so UserAccessLevel keeps its
                ' earlier value until it is next refreshed. GetCurrentUserLevel reads the registry
                ' on each call and sees the new code at once.
                Try
                    r = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
                    r.SetValue("ZgffRcht", sZg)
                    r.Close()
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            Else
                Return False
            End If
        Else
            ' The fixed default code is encoded like any other and, after the refresh below, maps
            ' to REG_PUBLIC.
            Dim sZgff As String = "STANDARD"
            Dim sZg As String = PasswordEncryption(sZgff)
            If String.Compare(sZg, String.Empty) = 0 Then
                Return False
            Else
                Try
                    r = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
                    r.SetValue("ZgffRcht", sZg)
                    r.Close()
                    UpdateMaxKeyLevel()
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            End If
        End If
    End Function
    ''' <summary>
    ''' Reverses PasswordEncryption. The stored value must be 32 hex digits, and the key value "a"
    ''' must be 36 characters that pass CheckSumA; otherwise the result is empty. Each of the 16
    ''' stored bytes is XORed with the matching key byte and turned into a character: for example,
    ''' pair "5A" with key pair "1B" gives &amp;H41, the letter A.
    ''' </summary>
    Private Function PasswordDecryption(ByVal sPswdEncrypt As String) As String
        If sPswdEncrypt.Length <> 32 Then
            Return String.Empty
        Else
            Dim i1, i2 As Integer                       'Integerwert des Strings der ascii codierten zwischenschritte
            Dim i, i3 As Integer                        'Laufvariable; Zwischenvar.
            Dim sPswd As String                         'Doppel Ascii Codierte Password
            Dim sRetVal, sTmp, sTmp2, s3 As String
            Dim r As RegistryKey
            Try
                r = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
                ' The key value is read on every call; an empty, wrong-length or checksum-failing
                ' key returns empty before any decoding.
                sPswd = r.GetValue("a", String.Empty).ToString
                If String.Compare(sPswd, String.Empty) = 0 Then
                    Return String.Empty
                ElseIf sPswd.Length <> 36 Then
                    Return String.Empty
                ElseIf Not CheckSumA(sPswd) Then
                    Return String.Empty
                End If
                r.Close()
            Catch ex As Exception
                Return String.Empty
            End Try
            sRetVal = String.Empty
            ' Only the first 32 characters of the key take part; its last four hold the checksum.
            For i = 0 To 15
                sTmp = "&h" + sPswdEncrypt.Substring(i * 2, 2)
                sTmp2 = "&h" + sPswd.Substring(i * 2, 2)
                Try
                    i1 = CInt(sTmp)
                    i2 = CInt(sTmp2)
                Catch ex As Exception : Return String.Empty
                End Try
                i3 = i1 Xor i2
                ' ChrW treats the XOR result as a UTF-16 code. Pad characters therefore come back
                ' as "*" and are stripped by GetCurrentPassWord.
                s3 = ChrW(i3)
                sRetVal += s3
            Next
            Return sRetVal
        End If
    End Function

    ''' <summary>
    ''' Pads the code to 16 characters with "*", XORs each character's Asc code with the matching
    ''' key byte from "a", and writes each result as two hex digits, giving 32 characters. Only the
    ''' first 16 characters of a longer code are used. An empty return signals a missing, malformed
    ''' or checksum-failing key, and callers treat it as failure.
    ''' </summary>
    Private Function PasswordEncryption(ByVal sPswd As String) As String
        Do While sPswd.Length < 16
            sPswd += "*"
        Loop
        Dim i1, i2 As Integer                       'Integerwert des Strings der ascii codierten zwischenschritte
        Dim i, i3 As Integer                        'Laufvariable; Zwischenvar.
        Dim sPswd2 As String                        'Doppel Ascii Codierte Password
        Dim sRetVal, sTmp, sTmp2 As String
        Dim r As RegistryKey
        Try
            r = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            sPswd2 = r.GetValue("a", String.Empty).ToString
            If String.Compare(sPswd2, String.Empty) = 0 Then
                Return String.Empty
            ElseIf sPswd2.Length <> 36 Then
                Return String.Empty
            ElseIf Not CheckSumA(sPswd2) Then
                Return String.Empty
            End If
            r.Close()
        Catch ex As Exception
            Return String.Empty
        End Try
        sTmp2 = ""
        sRetVal = String.Empty
        For i = 0 To 15
            ' Reads one character per pass, while the key is read two hex digits at a time, so
            ' character i pairs with key characters 2i and 2i+1.
            sTmp = sPswd.Substring(i, 1)
            sTmp2 = "&h" + sPswd2.Substring(i * 2, 2)
            i1 = Asc(sTmp)
            Try
                i2 = CInt(sTmp2)
            Catch ex As Exception : Return String.Empty
            End Try
            i3 = i1 Xor i2
            ' The ByRef overload of Int2Hex writes the two-digit form back into sTmp2, which is
            ' then appended; sTmp2 is rebuilt from the key at the top of each pass.
            Int2Hex(8, i3, sTmp2)
            sRetVal += sTmp2
        Next
        Return sRetVal
    End Function

    'Prüft die Checksumme
    Private Function CheckSumA(ByVal sA As String) As Boolean
        ' Checks the 36-character key value: the first 16 hex pairs are combined into a 16-bit
        ' value that must equal the trailing four hex digits.
        Dim i1, i2, i3 As Integer
        i3 = 0
        For i1 = 0 To 15
            Try
                i2 = CInt("&h" + sA.Substring(i1 * 2, 2))
            Catch ex As Exception
                Return False
            End Try
            ' In Visual Basic, ^ binds tighter than unary minus, so -1 ^ i1 is -(1 ^ i1) = -1 for
            ' every i1 and every byte is subtracted. Example: bytes summing to 1000 give -1000.
            i3 += CInt(-1 ^ i1) * i2
        Next
        ' Keeping the low 16 bits turns -1000 into &HFC18 (64536), which must then match trailing
        ' digits "FC18".
        i3 = i3 And &HFFFF
        Try
            ' Substring raises if the string is shorter than 36 characters; that is caught and
            ' reported as a failed check.
            i2 = CInt("&h" + sA.Substring(32, 4))
        Catch ex As Exception
            Return False
        End Try
        If i3 = i2 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Same mapping as UpdateMaxKeyLevel, but read fresh from the registry on every call and
    ''' returned as 0, 1 or 2, the numeric values of REG_PUBLIC, REG_PROTECTED and PRIVATE_OBJECTS.
    ''' </summary>
    Public Function GetCurrentUserLevel() As Integer
        Dim sZgff As String = GetCurrentPassWord()
        Select Case sZgff
            Case "ND30EXPERT" : Return 1
            Case "SUPERNOVO" : Return 2
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>
    ''' Turns an error or warning code into text. Code 0, and any code whose bits 8..15 equal
    ''' &amp;HAF, give "---". Otherwise only the low 12 bits count: &amp;H0412 becomes &amp;H412 and
    ''' matches "Tracking error", &amp;H1234 becomes &amp;H234 and matches the motor current range,
    ''' and &amp;H0834 matches no range and returns "834" through Int2Hex.
    ''' </summary>
    Public Function FehlerCodeSolve(ByVal iCode As Integer) As String
        If (iCode And &HFF00) = &HAF00 Or iCode = 0 Then Return "---"
        iCode = iCode And &HFFF
        Dim i As Integer
        For i = 0 To FehlerCode.Length - 1
            If iCode >= FehlerCode(i).CodeNrStr And iCode <= FehlerCode(i).CodeNrEnd Then Return FehlerCode(i).Beschreibung
        Next
        Return Int2Hex(12, iCode)
    End Function
#End Region

#Region "Bit, Byte, Wort operations"
    ''' <summary>
    ''' Writes the upper-case hex form of iValue, padded with leading zeros to iBitNum / 4 digits,
    ''' into sOutString. For a bit count that is not a multiple of 4, the output string is left
    ''' untouched. Longer values are not truncated, so Int2Hex(8, &amp;H1FF) gives "1FF" and a
    ''' negative value gives eight digits.
    ''' </summary>
    Friend Sub Int2Hex(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        If iBitNum Mod 4 = 0 Then
            sOutString = iValue.ToString("X")
            Do While sOutString.Length < (iBitNum / 4)
                sOutString = "0" + sOutString
            Loop
        End If
    End Sub
    ''' <summary>
    ''' Same as the ByRef overload, but returns "" when iBitNum is not a multiple of 4. Example:
    ''' Int2Hex(12, &amp;H34) gives "034".
    ''' </summary>
    Friend Function Int2Hex(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        If iBitNum Mod 4 = 0 Then
            Dim sOutString As String
            sOutString = iValue.ToString("X")
            Do While sOutString.Length < (iBitNum / 4)
                sOutString = "0" + sOutString
            Loop
            Return sOutString
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Parses a hex string without prefix and masks it to iBitNum bits; at 32 bits the value is
    ''' sign-extended, so "FFFFFFFE" gives -2, and unlisted widths return 0. Status reports only
    ''' when the caller passes 1: it becomes -1 after a parse error and 0 after success, and any
    ''' other value passes through unchanged. A parse error also returns -1, which is a valid 32-bit
    ''' result, so Status is how the two cases are told apart.
    ''' </summary>
    Friend Function Hex2Int(ByVal iBitNum As Integer, ByVal sValue As String, Optional ByRef Status As Integer = 2) As Integer
        Dim lHexValue As Long
        Dim iReturn As Integer
        Try : lHexValue = CLng("&H" + sValue)
        Catch ex As Exception
            If Status = 1 Then Status = -1
            Return -1
        End Try
        Select Case iBitNum
            Case 4
                iReturn = lHexValue And &HF
            Case 8
                iReturn = lHexValue And &HFF
            Case 12
                iReturn = lHexValue And &HFFF
            Case 16
                iReturn = lHexValue And &HFFFF
            Case 32
                ' XOR with &H80000000 followed by subtracting it moves bit 31 into the sign:
                ' 4294967294 XOR 2147483648 = 2147483646, and minus 2147483648 gives -2.
                iReturn = CInt(((lHexValue And &HFFFFFFFF&) Xor &H80000000&) - &H80000000&)
        End Select
        If Status = 1 Then Status = 0
        Return iReturn
    End Function

    Friend Sub Int2Bin(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        sOutString = Int2Bin(iBitNum, iValue)
    End Sub
    ''' <summary>
    ''' Builds an iBitNum-digit binary string, most significant bit first, by taking the lowest bit
    ''' and shifting right on each pass; bits above iBitNum are ignored. Example: Int2Bin(8, 5)
    ''' gives "00000101".
    ''' </summary>
    Friend Function Int2Bin(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        Dim sOutString As String = String.Empty
        Dim i, q As Integer
        For i = 0 To iBitNum - 1
            q = iValue Mod 2
            iValue = My_SHLR(iValue, 1)
            sOutString = q.ToString + sOutString
        Next i
        Return sOutString
    End Function
    ''' <summary>
    ''' Left-pads to iBitNum with zeros, then reads the first iBitNum characters from the left as
    ''' binary, so extra characters on the right are ignored. Any digit above 1 returns 0, and a
    ''' non-digit character makes CInt raise. Example: Bin2Int(8, "101") pads to "00000101" and
    ''' returns 5.
    ''' </summary>
    Friend Function Bin2Int(ByVal iBitNum As Integer, ByVal sOutString As String) As Integer
        Dim i, i2, i3 As Integer
        i3 = 0
        Do While sOutString.Length < iBitNum
            sOutString = "0" + sOutString
        Loop
        For i = 0 To iBitNum - 1
            i2 = CInt(sOutString.Substring(i, 1))
            If i2 > 1 Then Return 0
            i3 = i3 * 2 + i2
        Next
        Return i3
    End Function
    ''' <summary>
    ''' Scales to degrees against the full-scale value 2^n - 1 for 8, 12 or 16 bits, so the largest
    ''' raw value shows as 360.000, whereas PosDisplay counts 65536 per turn. Other widths leave
    ''' sOutString unchanged.
    ''' </summary>
    Friend Sub Int2Degree(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        Select Case iBitNum
            Case 8 : sOutString = (iValue * 360 / 255).ToString("0.000")
            Case 12 : sOutString = (iValue * 360 / 4095).ToString("0.000")
            Case 16 : sOutString = (iValue * 360 / 65535).ToString("0.000")
        End Select
    End Sub
    ''' <summary>
    ''' Same as the ByRef overload, returning "0.00" for other widths. Example: 16 bits with 32768
    ''' gives 32768 × 360 / 65535 ≈ 180.003.
    ''' </summary>
    Friend Function Int2Degree(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        Select Case iBitNum
            Case 8 : Return (iValue * 360 / 255).ToString("0.000")
            Case 12 : Return (iValue * 360 / 4095).ToString("0.000")
            Case 16 : Return (iValue * 360 / 65535).ToString("0.000")
            Case Else : Return "0.00"
        End Select
    End Function
    Friend Function Degree2Int(ByVal iBitNum As Integer, ByVal sOutString As String) As Integer
        Dim iTmp As Integer
        Select Case iBitNum
            Case 8 : iTmp = CInt(System.Convert.ToDouble(sOutString) / 360 * 255) And &HFF
            Case 12 : iTmp = CInt(System.Convert.ToDouble(sOutString) / 360 * 4095) And &HFFF
            Case 16 : iTmp = CInt(System.Convert.ToDouble(sOutString) / 360 * 65535) And &HFFFF
        End Select
        Return iTmp
    End Function
    ''' <summary>
    ''' Reads the top bit of an 8- or 16-bit pattern as the sign: 16 bits with &amp;HFFFE gives
    ''' -((&amp;HFFFE Xor &amp;HFFFF) + 1) = -2, and 8 bits with &amp;H80 gives -128. A value
    ''' without the top bit, or any other width, comes back unchanged.
    ''' </summary>
    Friend Function Unsign2Sign(ByVal iBitNum As Integer, ByVal iValue As Integer) As Integer
        Select Case iBitNum
            Case 8
                If (iValue And &H80&) > 0 Then iValue = -CInt((iValue Xor &HFF&) + 1)
            Case 16
                If (iValue And &H8000&) > 0 Then iValue = -CInt((iValue Xor &HFFFF&) + 1)
            Case 32
                If (iValue And &H80000000&) > 0 Then iValue = -CInt((iValue Xor &HFFFFFFFF&) + 1)
        End Select
        Return iValue
    End Function
    ''' <summary>
    ''' Masks to the width: 16 bits with -2 gives &amp;HFFFE (65534). In the 32-bit case,
    ''' &amp;HFFFFFFFF without a type suffix is an Integer literal equal to -1, so the value comes
    ''' back unchanged.
    ''' </summary>
    Friend Function Sign2Unsign(ByVal iBitNum As Integer, ByVal iValue As Integer) As Integer
        Select Case iBitNum
            Case 8 : iValue = iValue And &HFF
            Case 16 : iValue = iValue And &HFFFF
            Case 32 : iValue = iValue And &HFFFFFFFF
        End Select
        Return iValue
    End Function
    ''' <summary>
    ''' Places the low 16 bits of iHighWord above the low 16 bits of iLowWord in an Int64, so the
    ''' result is always 0..4294967295. &amp;H1234 and &amp;H5678 give &amp;H12345678, and
    ''' &amp;HFFFF with 0 gives 4294901760 rather than a negative number.
    ''' </summary>
    Friend Function IntegerFromWords(ByVal iHighWord As Integer, ByVal iLowWord As Integer) As Int64
        Dim lTmp As Int64
        lTmp = ((iHighWord And &HFFFF&) * 65536) Or (iLowWord And &HFFFF&)
        Return lTmp And &HFFFFFFFF&
    End Function
    ''' <summary>
    ''' Bits 16..31 shifted down; My_SHLR fills with zeros, so -1 gives &amp;HFFFF.
    ''' </summary>
    Friend Function HighWordofInteger(ByVal ivalue As Integer) As Integer
        Return My_SHLR(ivalue, 16) And &HFFFF&
    End Function
    ''' <summary>
    ''' Int64 overload used by PosDisplay; only bits 16..31 are read, and bits 32 and up are
    ''' ignored.
    ''' </summary>
    Friend Function HighWordofInteger(ByVal ivalue As Int64) As Integer
        Return My_SHLR(ivalue, 16) And &HFFFF&
    End Function
    Friend Function LowWordofInteger(ByVal ivalue As Integer) As Integer
        ' Bits 0..15. &HFFFF is an Integer literal of 65535, so the result is never negative.
        Return (ivalue And &HFFFF)
    End Function
    Friend Function LowWordofInteger(ByVal ivalue As Int64) As Integer
        Return (ivalue And &HFFFF&)
    End Function
    ''' <summary>
    ''' Collects bits 8n..8n+7 into 0..255, one bit at a time: &amp;H12345678 with n = 2 gives
    ''' &amp;H34. Because 2 ^ i is a Double, Option Strict Off converts both operands for the And.
    ''' </summary>
    Friend Function ByteNofInteger(ByVal ivalue As Integer, ByVal n As Integer) As Integer
        Dim i As Integer
        Dim j As Integer = 0
        For i = 8 * n To 8 * (n + 1) - 1
            If (ivalue And 2 ^ i) > 0 Then j = j Or (2 ^ (i - 8 * n))
        Next
        Return j
    End Function
    ''' <summary>
    ''' Same for Int64; any nonzero And result counts as a set bit.
    ''' </summary>
    Friend Function ByteNofInteger(ByVal Value As Int64, ByVal n As Integer) As Integer
        Dim i As Integer
        Dim j As Integer = 0
        For i = 8 * n To 8 * (n + 1) - 1
            If (Value And 2 ^ i) Then j = j Or (2 ^ (i - 8 * n))
        Next
        Return j
    End Function
    ''' <summary>
    ''' Logical shift right by n over a 32-bit window: bits n..31 move down and the top fills with
    ''' zeros. My_SHLR(&amp;H12345678, 16) gives &amp;H1234, and a negative value never carries its
    ''' sign into the result.
    ''' </summary>
    Friend Function My_SHLR(ByVal ivalue As Integer, ByVal n As Integer) As Integer
        Dim i As Integer
        Dim j As Integer = 0
        For i = n To 31
            If (ivalue And 2 ^ i) > 0 Then j = j Or (2 ^ (i - n))
        Next
        Return j
    End Function
    ''' <summary>
    ''' The Int64 overload also reads only bits 0..31, so higher bits of the input are dropped.
    ''' </summary>
    Friend Function My_SHLR(ByVal ivalue As Int64, ByVal n As Integer) As Int64
        Dim i As Integer
        Dim j As Int64 = 0
        For i = n To 31
            If (ivalue And 2 ^ i) > 0 Then j = j Or (2 ^ (i - n))
        Next
        Return j
    End Function
    ''' <summary>
    ''' Shift left by n within 32 bits: bits 0..31-n move up and the rest fall off, e.g.
    ''' My_SHLL(&amp;H1234, 8) gives &amp;H123400.
    ''' </summary>
    Friend Function My_SHLL(ByVal ivalue As Integer, ByVal n As Integer) As Integer
        Dim i As Integer
        Dim j As Integer = 0

        For i = 0 To 31 - n
            If (ivalue And 2 ^ i) > 0 Then j = j Or (2 ^ (i + n))
        Next
        Return j
    End Function
    ''' <summary>
    ''' Int64 overload with the same 32-bit window.
    ''' </summary>
    Friend Function My_SHLL(ByVal ivalue As Int64, ByVal n As Integer) As Int64
        Dim i As Integer
        Dim j As Int64 = 0

        For i = 0 To 31 - n
            If (ivalue And 2 ^ i) > 0 Then j = j Or (2 ^ (i + n))
        Next
        Return j
    End Function

#End Region

    ''' <summary>
    ''' The path keeps its trailing backslash. Without a backslash the path is empty and the whole
    ''' string is the name. Example: "C:\a\b.txt" gives "C:\a\" and "b.txt". '\' and the machine's
    ''' directory separator count as separators.
    ''' </summary>
    Public Sub SplitPath(ByVal sFull As String, ByRef sPath As String, ByRef sFName As String)
        ' Each pass moves everything up to and including the first separator from sFName to sPath,
        ' so the loop ends with the text after the last separator. A trailing separator leaves the
        ' name empty: "C:\dir\" gives path "C:\dir\" and name "". An empty input gives two empty
        ' strings.
        sPath = ""
        sFName = sFull
        Dim i As Integer
        While True
            ' On Windows DirectorySeparatorChar is itself '\', so both entries name the same
            ' character there.
            i = sFName.IndexOfAny(New Char() {"\"c, IO.Path.DirectorySeparatorChar})
            If i = -1 Then Exit While
            sPath += sFName.Substring(0, i + 1)
            sFName = sFName.Remove(0, i + 1)
        End While
    End Sub
    ''' <summary>
    ''' Accepts 4 to 12 characters where, after the first dot is removed and the name is lowercased,
    ''' every remaining character is a letter a..z. "data.cfg" passes, while "file1.txt" fails on
    ''' the digit, and a second dot or an underscore fails too.
    ''' </summary>
    Public Function IsItAgoodDosFileName(ByVal sFName As String) As Boolean
        Dim sFName2 As String
        Dim i As Integer
        If (sFName.Length > 12) Or (sFName.Length < 4) Then Return False
        i = sFName.IndexOf(".")
        sFName2 = sFName.ToLower
        sFName2 = sFName2.Remove(i, 1)
        For i = 0 To sFName2.Length - 1
            ' Codes 97..122 are the ASCII letters a..z. Because the string was lowercased first,
            ' uppercase letters pass as well.
            If Asc(sFName2.Substring(i, 1)) > 122 Or Asc(sFName2.Substring(i, 1)) < 97 Then Return False
        Next
        Return True
    End Function
End Class

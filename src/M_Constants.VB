Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Module M_Constants
    ' ==================================================================================================
    ' PROJECT:      WIN ND30Cfg                                           FILE: M_GLOBCONSTANTS.BAS
    '                                                                     DATE: 05.10.99
    ' USED BY:      V1.00
    ' FUNCTION:     Konstanten
    ' ==================================================================================================
    
    ' access passwords
    Public Const ACCESS_PSWD1 As String = "<ACCESS_PASSWORD_1>"
    Public Const ACCESS_PSWD2 As String = "<ACCESS_PASSWORD_2>"
    
    ' Konstanten der Registry
    Public Const MAIN_REGKEY As String = "Software\Evteza\ND30Cfg"
    Public Const TIMERKEY As String = "TimerInterval_ms"
    Public Const NETSYSKEY As String = "NetSystem"
    
    'string which identifies the device
    Public Const STR_PARAMLINE_ADDR As Integer = 65184
    Public Const BYTES_PROLINE As Integer = 16
    Public Const NUM_PARAMLINE As Integer = 10
    
    Public Const PARAMFILE_EXT As String = ".DAT"
    
    Public Const LENGTH_PARAM_WRD As Integer = 80
    Public Const MAX_PARAM_TRANSF As Integer = 288
    
    'local host IP
    Public Const LOCAL_HOST_IP As String = "127.0.0.1"

    Public Const SW_SHOWNORMAL As Integer = 1
    
    'max. number of entries
    Public Const MAX_ENTRIES_GLOBAL As Integer = 32
    Public Const MAX_ENTRIES_LOCAL As Integer = 32
    Public Const MAX_ENTRIES_DATA As Integer = 300
    Public Const MAX_ENTRIES_PARAMETER As Integer = 400
    Public Const MAX_ENTRIES_SCOPE As Integer = 64
    Public Const MAX_ENTRIES_INFO As Integer = 16
    
    'indexes of info items
    Public Const INFO_ROUNDTRIP As Integer = 0
    Public Const INFO_STATUS As Integer = 1
    Public Const INFO_NUMERRORS As Integer = 2
    Public Const INFO_NUMDRIVESTHIS As Integer = 3
    Public Const INFO_NUMDRIVESALL As Integer = 4
    
    ' Portbackendtypes
    Public Const BYTE_MINUSONE As Integer = &HFF
    
    ' Verbindungskonstanten
    Public Const AUTO_CONNECT As Integer = 0
    Public Const DONT_CONNECT As Integer = -1
    
    ' Telegramm kombinationen
    Public Const NDGETSTATUS As Integer = 0
    Public Const NDRESETH8 As Integer = 1
    Public Const NDREADBYTE As Integer = 2
    Public Const NDREADWORD As Integer = 3
    Public Const NDREADWORDX As Integer = 4
    Public Const NDREADLONG As Integer = 5
    Public Const NDWRITEBYTE As Integer = 6
    Public Const NDWRITEWORD As Integer = 7
    Public Const NDWRITEWORDX As Integer = 8
    Public Const NDWRITELONG As Integer = 9
    Public Const NDAND As Integer = 10
    Public Const NDOR As Integer = 11
    
    Public Const HEADSIZE As Integer = 25
    
    Public Const STARTUP_TIMEOUT As Integer = 5000
    Public Const ND_BLOCKING As Integer = &H8000
    
    'task priority
    Public Const RW_PRIORITY0 As Integer = 0
    Public Const RW_PRIORITY1 As Integer = 1
    Public Const RW_PRIORITY2 As Integer = 2
    
    ' messages
    ' server window
    Public Const SERVWIN_ERR_BASE As Integer = -1000
    Public Const ERR_WIN_REGISTER As Integer = (SERVWIN_ERR_BASE - 1)
    Public Const ERR_WIN_CREATE_MAIN As Integer = (SERVWIN_ERR_BASE - 2)
    Public Const ERR_WIN_CREATE_DIALOG As Integer = (SERVWIN_ERR_BASE - 3)
    Public Const ERR_WIN_NO_INIFILE As Integer = (SERVWIN_ERR_BASE - 4)
    Public Const ERR_WIN_INIFILE_CORRUPT As Integer = (SERVWIN_ERR_BASE - 5)
    Public Const ERR_INVALID_TASK_PRIORITY As Integer = (SERVWIN_ERR_BASE - 6)
    Public Const ERR_SERVER_START As Integer = (SERVWIN_ERR_BASE - 100)
    
    ' client window
    Public Const CLIENTWIN_ERR_BASE As Integer = -2000
    Public Const ERR_CLIENT_START As Integer = (CLIENTWIN_ERR_BASE - 1)
    Public Const ERR_TIMER_CREATION_FAILED As Integer = (CLIENTWIN_ERR_BASE - 2)
    Public Const ERR_INIT_TRANSMISSION As Integer = (CLIENTWIN_ERR_BASE - 3)
    
    ' winsockets
    Public Const WSA_ERR_BASE As Integer = -3000
    Public Const ERR_WSA_STARTUP As Integer = (WSA_ERR_BASE - 1)
    Public Const ERR_WSA_VERSION As Integer = (WSA_ERR_BASE - 2)
    Public Const ERR_GETHOSTNAME As Integer = (WSA_ERR_BASE - 3)
    Public Const ERR_CREATE_SERVERSOCKET As Integer = (WSA_ERR_BASE - 4)
    Public Const ERR_CREATE_CLIENTSOCKET As Integer = (WSA_ERR_BASE - 5)
    Public Const ERR_BIND As Integer = (WSA_ERR_BASE - 6)
    Public Const ERR_LISTEN As Integer = (WSA_ERR_BASE - 7)
    Public Const ERR_SERVER_DOWN As Integer = (WSA_ERR_BASE - 8)
    Public Const ERR_SERVER_STARTUP_FAILED As Integer = (WSA_ERR_BASE - 9)
    Public Const ERR_WSAASYNCSELECT As Integer = (WSA_ERR_BASE - 10)
    Public Const ERR_WSASETSOCKOPT As Integer = (WSA_ERR_BASE - 11)
    Public Const ERR_NOT_VALID_IP_TEXT As Integer = (WSA_ERR_BASE - 12)
    
    
    ' communication (port thread and receive event)
    Public Const COMM_ERR_BASE As Integer = -4000
    Public Const ERR_WAIT_TIMEOUT As Integer = (COMM_ERR_BASE - 1)
    Public Const ERR_RING_TIMEOUT As Integer = (COMM_ERR_BASE - 2)
    Public Const ERR_MAX_RETRIES As Integer = (COMM_ERR_BASE - 3)
    Public Const ERR_COM_NOT_READY As Integer = (COMM_ERR_BASE - 4)
    Public Const ERR_SOCK_TRANS_INCOMP As Integer = (COMM_ERR_BASE - 5)
    Public Const ERR_COM_TRANS_INCOMP As Integer = (COMM_ERR_BASE - 6)
    Public Const ERR_OUT_OF_MEM As Integer = (COMM_ERR_BASE - 7)
    Public Const ERR_CLIENT_ALREADY_RUNNING As Integer = (COMM_ERR_BASE - 8)
    Public Const ERR_CLIENT_NOT_RUNNING As Integer = (COMM_ERR_BASE - 9)
    Public Const ERR_PACKETID_STILL_IN_USE As Integer = (COMM_ERR_BASE - 10)
    Public Const ERR_CLIENTTHREAD_TIMEOUT As Integer = (COMM_ERR_BASE - 11)
    Public Const ERR_QUEUE_ACCESS As Integer = (COMM_ERR_BASE - 12)
    
    ' telegram processing
    Public Const TEL_ERR_BASE As Integer = -5000
    Public Const ERR_HEADFORMAT As Integer = (TEL_ERR_BASE - 1)
    Public Const ERR_INVALID_COMMAND As Integer = (TEL_ERR_BASE - 2)
    Public Const ERR_INVALID_PRIORITY As Integer = (TEL_ERR_BASE - 3)
    Public Const ERR_INVALID_COMPORT As Integer = (TEL_ERR_BASE - 4)
    Public Const ERR_COMPORT_NOT_READY As Integer = (TEL_ERR_BASE - 5)
    Public Const ERR_COMPORT_WAS_DISABLED As Integer = (TEL_ERR_BASE - 6)
    Public Const ERR_INVALID_DRIVE As Integer = (TEL_ERR_BASE - 7)
    Public Const ERR_HEAD_CHECKSUM As Integer = (TEL_ERR_BASE - 8)
    Public Const ERR_TAIL_CHECKSUM As Integer = (TEL_ERR_BASE - 9)
    Public Const ERR_INVALID_TELEGRAMMEID As Integer = (TEL_ERR_BASE - 10)
    Public Const ERR_TRANSFER_ERROR As Integer = (TEL_ERR_BASE - 11)
    Public Const ERR_REPLYSIZE As Integer = (TEL_ERR_BASE - 12)
    Public Const ERR_TAILFORMAT As Integer = (TEL_ERR_BASE - 13)
    Public Const ERR_BLOCKING_CALL_IN_PROCESS As Integer = (TEL_ERR_BASE - 14)
    Public Const ERR_BLOCKING_TIMEOUT As Integer = (TEL_ERR_BASE - 15)
    Public Const ERR_PACKET_TO_BIG As Integer = (TEL_ERR_BASE - 16)
    Public Const ERR_PACKET_OF_NO_SIZE As Integer = (TEL_ERR_BASE - 17)
    Public Const ERR_NULLPOINTER_TO_ACTIONS As Integer = (TEL_ERR_BASE - 18)
    Public Const ERR_CLIENT_TIMEOUT As Integer = (TEL_ERR_BASE - 19)
    Public Const ERR_DEF_CHANGED As Integer = (TEL_ERR_BASE - 20)
    
    ' vb messages
    Public Const VB_ERR_BASE As Integer = -6000
    Public Const ERR_INVALID_SUBINDEX As Integer = (VB_ERR_BASE - 1)
    Public Const ERR_DATA_NOT_VALID As Integer = (VB_ERR_BASE - 2)
    Public Const ERR_REGISTRY_CORRUPT As Integer = (VB_ERR_BASE - 3)
    Public Const ERR_WOULD_BLOCK As Integer = (VB_ERR_BASE - 4)
    Public Const ERR_SEND As Integer = (VB_ERR_BASE - 5)
    Public Const ERR_RECEIVE As Integer = (VB_ERR_BASE - 6)

    ' Benutzerebenen der Seiten (VisibleAbUserLevel); PRF = Pruefstand, die hoechste Ebene
    Public Enum E_USERMODE
        PRF = 2
    End Enum

End Module

' Holds the program-wide state as public module fields and constants, so any form or module reads
' and writes them directly. Startup's Inizializzazioni fills the folder paths, language, view
' choice and culture separators; the other fields start at the defaults given here. Three
' structures group instrument identity, calibration flags and Modbus settings, and fixed arrays
' hold Modbus settings, unit labels and model codes.
Imports System.Windows.Forms
Imports HD48TCAL.Dizionario


Module Variabili

    ''' <summary>
    ''' Three distinct connection-state codes, 0 to 2; comparing against these names keeps state
    ''' checks consistent.
    ''' </summary>
    Public Const NON_CONNESSO As Integer = 0
    Public Const IN_CONNESSIONE As Integer = 1
    Public Const CONNESSO As Integer = 2
    Public Const TIMEOUT As Integer = 180
    ''' <summary>
    ''' Being a Structure, info is copied on assignment, so changing a local copy of InfoStrumento
    ''' leaves the shared field unchanged until it is assigned back.
    ''' </summary>
    Public Structure info
        Dim InstrCode As Integer
        Dim InstrModel As String
        Dim InstrSubModel As String
        Dim InstrType As String
        Dim InstrSN As String
        Dim InstrFirmVer As String
        Dim InstrFirmDate As String
        Dim InstrDataCalFactory As String
        Dim InstrDataCalUser As String
        Dim UserID As String

    End Structure

    ''' <summary>
    ''' Seven flags, each False until set.
    ''' </summary>
    Public Structure infoCal
        Dim calRH_75 As Boolean
        Dim calRH_33 As Boolean
        Dim cal100ohm As Boolean
        Dim cal138_51ohm As Boolean
        Dim calNTC_m30 As Boolean
        Dim calNTC_0 As Boolean
        Dim calNTC_80 As Boolean
    End Structure

    Public Structure infoM
        Dim Modbus_Addr As Integer
        Dim Modbus_Baud As Integer
        Dim Modbus_Parity As Integer
        Dim Modbus_Wait As Integer
    End Structure


    ''' <summary>
    ''' Holds the value read from Language.txt, or ITA when that read or the label load fails, so it
    ''' can differ from lingua.
    ''' </summary>
    Public Language As String

    Public campiTx() As String
    Public campiR() As String
    Public InfoModbus As infoM
    Public InfoStrumento As info
    Public fg_about As Boolean
    Public fg_serialPort As Boolean
    Public statoConnessione As Integer

    Public Const NOME_DELTALOG As String = "HD4817CAL"
    ''' <summary>
    ''' Kept as a string so it can be joined straight into the default line of LastCOM.txt.
    ''' </summary>
    Public Const HIGH_BAUDRATE As String = "115200"
    Public Radice As String = String.Empty
    ''' <summary>
    ''' The initial values of DirectoryIni and DirectoryDati are replaced at start-up by paths built
    ''' on Radice.
    ''' </summary>
    Public DirectoryIni As String = "\HD4817CAL\"
    Public DirectoryDati As String = "\MiriLia\HD4817CAL\"
    Public DirectoryMonitor As String = "Monitor"
    ''' <summary>
    ''' This and the list, time and date separators are set from the current culture at start-up.
    ''' </summary>
    Public SeparatoreDecimale As String
    Public RaggruppamentoCifre As String


    ' Decides the directory used in the save logging action (monitor, log or extravalue)
    Public DirectorySaveLogging As String = String.Empty

    Public SeparatoreElenco As String
    Public SeparatoreOre As String
    Public SeparatoreData As String

    Public fg_modifyvalue As Boolean = False
    Public fg_setup As Boolean = False

    ' seleziona il file registro in upload/download
    Public RemoteFile As String
    Public LocalFile As String

    'Variabile booleana se il programma è aggiornato
    Public ProgrammaAggiornato As Integer = -1

    Public fg_busy As Boolean = False

    '' costanti per gestione finecorsa e controllo calibrazione strumento
    Public Const CONST_TIMEOUT As Integer = 20
    ''' <summary>
    ''' These Integer fields start at 0 until assigned.
    ''' </summary>
    Public Ro_def, alfa_def, beta_def, delta_def As Integer
    Public rhValHigh, temp_rhHigh, rhValMid, temp_rhMid As Integer
    Public cntRhHigh, cntRhMid As Integer
    Public defaultTempCoeffRH As Integer
    Public ohm_high, ohm_low As Integer
    Public statoCalibrazione As infoCal

    'campi modbus
    Public baud_MODBUS() As String = {"9600", "19200"}
    Public parita_MODBUS() As String = {"8N1", "8N2", "8E1", "8E2", "8O1", "8O2"}
    Public attesa_MODBUS() As String = {"", ""}


    ''' <summary>
    ''' Entry order is fixed; any index into these lists depends on it.
    ''' </summary>
    Public strUmAirSpeed() As String = {"m/s", "cm/s", "km/h", "knots", "mph"}
    Public strUmTemperature() As String = {"°C", "°F"}
    Public strUmPressure() As String = {"hPa", "mmHg", "inchHg", "mmH2O", "inchH2O", "atm"}


    Public fg_leggiSetup As Boolean = False
    'è il flag che attiva il controllo per accertare che il programma sia in ascolto sulla 
    'porta com 
    'variabili di supporto per la porta seriale
    Public S_portname As String = ""
    Public S_baudrate As String = ""
    Public fg_serial_busy As Boolean = False
    Public fg_connesso As Boolean = False
    Public DatoRicevuto As String = ""
    Public DatoSpedito As String = ""
    ''' <summary>
    ''' The timeout counter starts at CONST_TIMEOUT, that is 20.
    ''' </summary>
    Public SerialTimeOut As Integer = CONST_TIMEOUT
    Public TimeMonitor As Integer = 1
    Public cntMonitor As Integer = 1
    Public tipoConnConfigurazione As Integer = 0
    Public umT As String = ""
    ''' <summary>
    ''' Sixteen codes, each ten characters long, written in four rows of four.
    ''' </summary>
    Public model() As String = {"HD48S01___", "HD48S07___", "HD48S17___", "HD48S77___", _
                                    "HD48S01E__", "HD48S07E__", "HD48S17E__", "HD48S77E__", _
                                    "HD48S01_L_", "HD48S07_L_", "HD48S17_L_", "HD48S77_L_", _
                                    "HD48S01EL_", "HD48S07EL_", "HD48S17EL_", "HD48S77EL_"}

    Public FirmVer As String = ""

    ''' <summary>
    ''' Filled from Viewdata.txt at start-up, GRAPH_DATA by default.
    ''' </summary>
    Public viewdata As String = ""

    Public fg_disconnetti As Boolean = False

    Public viewMode_display As Integer = 0
    Public display() As String = {"", "", "", "", ""}
    Public listaComandiSetup As String = ""

    Public fg_inviaConfigurazione As Boolean = False

    Public tipoUtilizzo As String = "U"

    ''' <summary>
    ''' Only the default written to a new Language.txt; the language in use is read into Language.
    ''' </summary>
    Public lingua As String = "ENG"
End Module

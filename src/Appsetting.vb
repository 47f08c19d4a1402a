Public Module Appsetting
    'for demo version
    Public Const DEMO As Boolean = False

    'for new version file
    Public Const DATAFILENAME As String = "FICON"
    Public Const DATAFILEVER As String = "1.0"
    Public Const DATAMODEL As String = "GROM_JC75"
    Public Const CONNECTSTRING As String = "HT11"

    'digital in data name for datalogging
    Public Const USE_DIGITAL_IN As String = "PitInLimiter"

    'for gmu
    Public Const HAS_TEMP_ALL As Boolean = True
    Public Const IGNORE_VERSION As Integer = 310
    Public Const HAS_TEMP_VERSION As Integer = 200
    Public Const HAS_REPLACER_VERSION As Integer = 999
    Public DATATYPE_CONST() As Object

    'std Lib
    Public Const DATATYPE_ACCELPUMP As String = "ACCELPUMP"
    'Injection map
    Public Const SPDCOLUM As Integer = 28

    'for map color
    Public VALUE_MIN() As Object
    Public VALUE_MAX() As Object
    Public COLOR_MAX() As Object
    Public COLOR_MIN() As Object

    'for new calucalato
    Public Const SUBFULLRPM As Integer = 8000
    Public Const SUBFULLRPMHIS As Integer = 100
    Public Const REVLIMITHIS As Integer = 10

    Public Const SUBFULLOLD_VERSION As String = "20140119"
    Public Const SUBFULLRPM_OLD As Integer = 9200

    'for tps init data
    Public Const INIT_TPS_LOW As Integer = 423
    ''' <summary>
    ''' The defaults must stay inside the ranges below: 423 lies within 0 to 1023, and 3581 lies
    ''' within 2048 to 4092.
    ''' </summary>
    Public Const INIT_TPS_HIGH As Integer = 3581
    ''' <summary>
    ''' The low and high ranges do not overlap, since the low range ends at 1023, below where the
    ''' high range starts at 2048.
    ''' </summary>
    Public Const TPS_LOW_UNDER As Integer = 0
    Public Const TPS_LOW_UPPER As Integer = 1023
    Public Const TPS_HI_UNDER As Integer = 2048
    Public Const TPS_HI_UPPER As Integer = 4092

    'for temp sensor
    Public Const R25 As Single = 2186.0!
    Public Const B As Single = 3386.0!
    ''' <summary>
    ''' 273.15 is the kelvin value of 0 °C, for converting between Celsius and kelvin.
    ''' </summary>
    Public Const T0 As Single = 273.15!
    Public Const RS As Single = 1500.0!
    Public Const Vmax As Single = TPS_HI_UPPER
    Public Const RS_engineStop As Single = 0.0!
    Public Const TEMPERATURE_TYPE As String = "Oil"
    'for idel rpm
    Public Const IDEL_LOW As Integer = -100
    Public Const IDEL_HI As Integer = 1000

    'No Sync Cam
    Public Const IDLE_SYNC As Boolean = False

    Public Injection_adjust As Object

End Module

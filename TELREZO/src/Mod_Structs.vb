''' <summary>
''' Data types of the configuration. Field names are the JSON keys that the program and the
''' controller share; all are Structures, so elements can be written after ReDim.
''' </summary>
Module Mod_Structs
    Public Structure _Port
        Public baudRate As Integer
        Public stopBits As Integer
        Public parity As Integer
        Public address As String
        Public mask As String
        Public gateway As String
    End Structure

    Public Structure _LoopRequest
        Public id As Integer
        Public functionCode As String
        Public type As Integer
        Public startOffset As Integer
        Public numberOfRegisters As Integer
        Public interval As Integer
        Public timeout As Integer
    End Structure

    Public Structure _Device
        Public id As Integer
        Public title As String
        Public enable As Boolean
        Public portId As Integer
        Public slaveId As Integer
        Public ipAddress As String
        Public ipPort As Integer
        Public devicetype As Integer
        Public parentid As Integer
        ''' <summary>
        ''' Copying a _Device copies its scalar fields but shares these arrays, so writing an
        ''' element through either copy changes both.
        ''' </summary>
        Public loopRequest As _LoopRequest()
        Public computationIds As Integer()
        Public computations As _Computation()
    End Structure

    Public Structure _options
        Public value As Integer
        Public label As List(Of String)
        Public level As Integer
    End Structure

    Public Structure _Computation
        Public id As Integer
        Public title As String
        ''' <summary>
        ''' value is a Double here, while the live readings in _LiveValue arrive as text.
        ''' </summary>
        Public value As Double
        Public unit As String
        Public options As _options()
        Public deviceId As Integer
        Public protocolType As Integer
        Public funcCode As Integer
        ''' <summary>
        ''' frameId is a Long, while the other ids in these structures are Integer.
        ''' </summary>
        Public frameId As Long
        Public inAddress As Integer
        Public inType As Integer
        Public inStartBit As Integer
        Public inBitLength As Integer
        Public inRatio As Double
        Public inOffset As Double
        Public outAddress As Integer
        Public outType As Integer
        Public outStartBit As Integer
        Public outBitLength As Integer
        Public outRatio As Double
        Public outOffset As Double
        Public label As List(Of String)
        Public connectFlag As Boolean
        Public warningFlag As Boolean
        Public storeCycle As Integer
        Public storeReset As Boolean
        Public groupName As String
        Public access As Integer
    End Structure

    Public Structure _Status
        Public title As String
        Public computationId As Integer
    End Structure

    Public Structure _ModSection1
        Public id As Integer
        Public title As String
        Public unit As String
        Public computationId As Integer
    End Structure

    Public Structure _ModSection2
        Public dataBlockId As Integer
        Public maxValue As Integer
        Public minValue As Integer
    End Structure

    Public Structure _Module
        Public id As Integer
        Public enable As Boolean
        Public title As String
        Public icoId As Integer
        ''' <summary>
        ''' status is a nested structure and is copied with the _Module, but the section arrays are
        ''' shared between copies.
        ''' </summary>
        Public status As _Status
        Public section1 As _ModSection1()
        Public section2 As _ModSection2()
        ''' <summary>
        ''' section3 reuses the home page's _HomeSection3 type.
        ''' </summary>
        Public section3 As _HomeSection3()
    End Structure

    Public Structure _HomeBlock
        Public id As Integer
        Public title As String
        Public unit As String
        Public showSymbol As Boolean
        Public computationId As Integer
    End Structure

    Public Structure _HomeSection1
        Public id As Integer
        Public title As String
        Public iconId As Integer
        Public moduleId As Integer
        Public blocks As _HomeBlock()
    End Structure

    Public Structure _HomeSection2
        Public iconId As Integer
        Public title As String
        Public computationId As Integer
        Public unit As String
    End Structure

    Public Structure _HomeSection3
        Public type As Integer
        Public title As String
        Public dataSetIds As Integer()
    End Structure

    Public Structure _Home
        Public section1 As _HomeSection1()
        Public section2 As _HomeSection2()
        Public section3 As _HomeSection3()
    End Structure

    Public Structure _Source
        Public computationId As Integer
        Public title As String
        Public unit As String
    End Structure

    Public Structure _Dataset
        Public id As Integer
        Public title As String
        Public type As Integer
        Public dataType As Integer
        Public sources As _Source()
    End Structure

    Public Structure _ColorSet
        Public id As Integer
        Public description As String
        Public value As String
    End Structure

    Public Structure _Config
        Public title As String
        Public configs As _Computation()
    End Structure

    Public Structure _PlcFlag
        Public id As Integer
        Public title As String
    End Structure

    Public Structure _PlcTimer
        Public title As String
    End Structure

    ''' <summary>
    ''' type and value are what an operand box holds as VarbType and VarbValue, and the output form
    ''' copies them across in pairs.
    ''' </summary>
    Public Structure _PlcParameter
        Public type As Integer
        ''' <summary>
        ''' value is a Double even where a whole number is meant; RestoreOut reads the first
        ''' parameter with CInt, so 3.0 gives 3.
        ''' </summary>
        Public value As Double
    End Structure

    Public Structure _PlcNode
        Public id As Integer
        Public nodeType As Integer
        Public logicType As Integer
        ''' <summary>
        ''' For an output node, action0 is its Enum_OutBigType kind, as RestoreOut reads it.
        ''' </summary>
        Public action0 As Integer
        ''' <summary>
        ''' For outputs, action1 is the Flag or Counter action, the Modbus function code or the
        ''' Convert operator.
        ''' </summary>
        Public action1 As Integer
        ''' <summary>
        ''' A new _PlcNode has no parameters array (Nothing), which RestoreOut reads as a number of
        ''' 0.
        ''' </summary>
        Public parameters As _PlcParameter()
    End Structure

    Public Structure _PLC
        Public PlcFlag As _PlcFlag()
        Public PlcTimer As _PlcTimer()
        Public PlcCycTimer As _PlcTimer()
        ''' <summary>The ladder program: rungs, variable rows and outputs in order.</summary>
        Public PlcNode As List(Of _PlcNode)
    End Structure

    Public Structure _System
        Public password As Integer
        Public manualBacklightValue As Integer
        Public proximitySensorEnable As Boolean
        Public speakerEnable As Boolean
        Public autoBacklightEnable As Boolean
        Public language As Integer
        Public timestamp As ULong
        Public timeZoneId As String
    End Structure

    Public Structure _About
        Public model As String
        Public softwareVersion As String
        Public hardwareVersion As String
        Public PD As String
    End Structure

    ''' <summary>Reply of the controller: code, message and data.</summary>
    Public Structure _jData
        Public code As Integer
        Public msg As String
        ''' <summary>
        ''' data stays an untyped JToken, so each reader converts it itself.
        ''' </summary>
        Public data As Newtonsoft.Json.Linq.JToken
    End Structure

    ''' <summary>Type of an operand box; 无 leaves it with no type chosen.</summary>
    Public Enum CtxVarbTypes
        无 = -1
    End Enum

    Public Structure _DateTimeZone
        ''' <summary>
        ''' timeMillis is kept as text, not as a number.
        ''' </summary>
        Public timeMillis As String
        Public timeZoneId As String
    End Structure

    ''' <summary>The controller's live values, as GET /live returns them (lists by position).</summary>
    Public Structure _LiveData
        Public flag As List(Of _LiveFlag)
        Public computation As List(Of _LiveValue)
        Public configuration As List(Of _LiveValue)
        Public timer As List(Of _LiveTimer)
        Public cycTimer As List(Of _LiveTimer)
    End Structure

    Public Structure _LiveFlag
        Public value As Boolean
    End Structure

    Public Structure _LiveValue
        Public value As String
    End Structure

    Public Structure _LiveTimer
        Public title As String
        Public progress As String
        Public target As String
        Public pulse As String
        ''' <summary>
        ''' Only value is Boolean; progress, target and pulse are kept as text.
        ''' </summary>
        Public value As Boolean
    End Structure
End Module

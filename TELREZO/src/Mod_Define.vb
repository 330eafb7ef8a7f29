' Holds the program-wide state that the helper module reads and writes. BigConfig is the
' configuration root that InitConfig resets, LoadConfig fills and SaveConfig serializes. Alongside
' it are the remote connection settings, the route strings, the UI flags and the page enum.
Imports System.Net.Sockets
Module Mod_Define
    ''' <summary>
    ''' Before InitConfig or LoadConfig runs, the array sections of this value are Nothing.
    ''' </summary>
    Public BigConfig As _BigConfig
    Public CurrentpageIndex As Integer
    Public ReadValueFlag As Boolean = False
    Public CurrentFileName As String = ""
    Public RemoteIP As String = "192.168.0.111"
    Public RemotePort As Integer = 8080
    Public RouterAbout As String = "\about"
    Public RouterSyncTime As String = "\time"
    Public RouterLive As String = "\live"
    Public RouterStat As String = "\stat"
    Public LoadPLCFlag As Boolean = True
    Public ReadLiveFlag As Boolean = False
    Public LiveData As _LiveData
    Public APPTitle As String = "TELREZO-EMS"
    ''相关结构体与枚举
    Public Structure ConfigTitle
        ''' <summary>
        ''' JSON key names. LoadConfig and SaveConfig take dataSet and colorSet from here and spell
        ''' the other keys out, so a rename of those here does not reach them.
        ''' </summary>
        Const home = "home"
        Const ports = "ports"
        Const devices = "devices"
        Const computations = "computations"
        Const modules = "modules"
        Const dataSet = "dataSet"
        Const colorSet = "color"
        Const configs = "configs"
        Const plc = "plc"
        Const system = "system"
        Const about = "about"

    End Structure

    ''' <summary>
    ''' The members take the values 0 to 11 in the order declared, so inserting one shifts every
    ''' value after it.
    ''' </summary>
    Public Enum Enum_PageIndex
        首页
        端口设置
        设备设置
        变量
        模块
        数据库设置
        配色设置
        设置量
        PLC
        系统设置
        关于
        PLC调试
    End Enum

    ''' <summary>
    ''' Because this is a structure, assigning one _BigConfig to another copies its fields, but the
    ''' section arrays inside are still shared by both copies.
    ''' </summary>
    Public Structure _BigConfig
        Public Home As _Home
        Public Ports As _Port()
        Public Devices As _Device()
        Public Computations As _Computation()
        Public Modules As _Module()
        Public DataSet As _Dataset()
        Public ColorSet As _ColorSet()
        Public Configs As _Config()
        Public PLC As _PLC
        Public System As _System
        Public About As _About

    End Structure


    Public YzCode As Byte

    Public Port_IP As String
    Public Port_Gateway As String
    Public Port_SubnetMask As String
    Public SystemCloseFlag As Boolean = False
End Module

Imports System.Xml

''' <summary>
''' The sensor curves the curve dialogs edit: an XML document with root Curve holding TempCurve,
''' PressCurve and LevelCurve, each with CurveNode children (Name, Point with eight Item "(x,y)").
''' The host loads and saves xmlDoc and fills selectCurve before opening a dialog.
''' </summary>
Public Module Mod_Curve
    Public xmlDoc As New XmlDocument
    ''' <summary>Set when a dialog changed xmlDoc, so the host asks to save it.</summary>
    Public ifTipSave As Boolean
    Public selectCurve As _SelectCurve

    ''' <summary>Curve types in the order of their parents: temperature, pressure, level.</summary>
    Public CurveType_C As String() = {"温度", "压力", "液位"}
    Public CurveType_TW As String() = {"溫度", "壓力", "液位"}
    Public CurveType_E As String() = {"Temperature", "Pressure", "Level"}

    ''' <summary>The curve being edited and where it stands in xmlDoc.</summary>
    Public Structure _SelectCurve
        ''' <summary>The CurveNode element.</summary>
        Public CurveNode As XmlNode
        Public CurveNameNode As XmlNode
        Public CurvePointNode As XmlNode
        ''' <summary>The parent: TempCurve, PressCurve or LevelCurve.</summary>
        Public CurveTypeNode As XmlNode
        ''' <summary>0 temperature, 1 pressure, 2 level.</summary>
        Public CurveType As Integer
        Public PointXY() As Point
    End Structure

    ''' <summary>The element at path ("Curve/TempCurve"), created with its missing parents.</summary>
    Public Function GetNode(doc As XmlDocument, path As String) As XmlNode
        Dim node As XmlNode = doc
        For Each name In path.Split("/"c)
            Dim child = node.SelectSingleNode(name)
            If child Is Nothing Then child = node.AppendChild(doc.CreateElement(name))
            node = child
        Next
        Return node
    End Function
End Module

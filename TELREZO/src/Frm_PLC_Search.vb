' Shows the name and current value of one PLC item, refreshed on each timer tick. The item is
' chosen by tabType (flag, computation, configuration, timer or cyclic timer) and flagID, which
' the caller must set before the form loads. On load, label captions are set for the current
' language, then the tick handler runs once. GetDic separately gathers the ids and titles of all
' configs in the config groups on the form that hosts uccg.
Imports TELREZO.MODBUSTCP
Imports Newtonsoft.Json

Public Class Frm_PLC_Search
    Public uccg As UC_ConfigGroup
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        ' Filling the labels now means they are not blank until the first timer interval passes.
        Timer1_Tick(Nothing, Nothing)
    End Sub

    Public editFlag As Boolean = False
    Friend editConfig As Mod_Structs._Computation
    Public tabType As Integer
    Public flagID As Integer
    Friend ConfigSetList As List(Of _Computation)

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Requires uccg to sit on a Frm_Configs form; Add throws if two configs share an id.
    ''' </summary>
    Public Function GetDic() As Dictionary(Of Integer, String)
        Dim ID As New Dictionary(Of Integer, String)
        Dim frmC As Frm_Configs = uccg.FindForm
        Dim ucList = frmC.GetUC_ConfigGroups
        For Each uc In ucList
            Dim cons = uc.GetConfigs
            For Each con In cons
                ID.Add(con.id, con.title)
            Next
        Next
        Return ID
    End Function
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.UiLabel2.Text = "名称："
            Me.UiLabel3.Text = "值："
            Me.UiSymbolButton3.Text = "确定"
        ElseIf Language = _Language.繁体中文 Then
            Me.UiLabel2.Text = "名稱："
            Me.UiLabel3.Text = "值："
            Me.UiSymbolButton3.Text = "確定"
        Else
            Me.UiLabel2.Text = "Name："
            Me.UiLabel3.Text = "Value："
            Me.UiSymbolButton3.Text = "OK"
        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The name is set from a lookup first; the value changes only when that live collection
        ' exists, otherwise the earlier text stays.
        Select Case tabType
            Case PLC_DataType.PLC_Flag
                lblName.Text = getPLC_Flag_Name(flagID)
                If LiveData.flag IsNot Nothing Then
                    lblValue.Text = IIf(LiveData.flag.Item(flagID).value, "True", "False")
                End If
            Case PLC_DataType.PLC_Computation
                lblName.Text = BigConfig.Computations(flagID).title
                If LiveData.computation IsNot Nothing Then
                    lblValue.Text = LiveData.computation.Item(flagID).value
                End If
            Case PLC_DataType.PLC_Configuation
                ' ConfigSetList is indexed by flagID, so it must be assigned before a
                ' configuration item is shown.
                lblName.Text = ConfigSetList(flagID).title
                If LiveData.configuration IsNot Nothing Then
                    lblValue.Text = LiveData.configuration.Item(flagID).value
                End If
            Case PLC_DataType.PLC_Timer
                lblName.Text = getPLC_Timer_Name(flagID)
                If LiveData.timer IsNot Nothing Then
                    ' Once live timer data exists, its title replaces the looked-up name.
                    lblName.Text = LiveData.timer.Item(flagID).title
                    lblValue.Text = LiveData.timer.Item(flagID).progress
                End If
            Case PLC_DataType.PLC_CycTimer
                lblName.Text = getPLC_CycTimer_Name(flagID)
                If LiveData.cycTimer IsNot Nothing Then
                    lblName.Text = LiveData.cycTimer.Item(flagID).title
                    lblValue.Text = LiveData.cycTimer.Item(flagID).progress
                End If
        End Select
    End Sub

End Class

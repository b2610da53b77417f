' Passes a kazei value and before/after pairs of selection values to the inherited Invoke. The
' methods build on one another: ConvertStyle sends five strings, and ConvertStyleV272 adds the two
' TokuKazeiShiire selections for seven. ConvertStyle10Per and ConvertStyleVR030 add three Boolean
' pairs for thirteen, and ConvertStyleVR051 adds the Niwaritokurei pair for fifteen. None returns
' a value, so failures reach the caller only as exceptions.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ShzOutputStyleConvertLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' Arguments go to Invoke by position alone. Swapping two String arguments still compiles, yet
    ''' each value is then sent in the other's slot.
    ''' </summary>
    Public Sub ConvertStyle(ByVal userContext As UserContextData, ByVal kazeiKbn As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String)
        Me.Invoke(userContext, "ConvertStyle", kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn)
    End Sub

    ''' <summary>
    ''' Extends ConvertStyle's five values with the before and after TokuKazeiShiire selections as
    ''' the sixth and seventh values, under the operation name "ConvertStyleV272".
    ''' </summary>
    Public Sub ConvertStyleV272(ByVal userContext As UserContextData, ByVal kazeiKbn As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String)
        Me.Invoke(userContext, "ConvertStyleV272", kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn)
    End Sub

    ''' <summary>
    ''' The six Booleans follow the seven strings as before/after pairs for KeigenTokurei5_1, 5_2
    ''' and 5_3. For example, afterKeigenTokurei5_2Kbn is the eleventh value after the context.
    ''' </summary>
    Public Sub ConvertStyle10Per(ByVal userContext As UserContextData, ByVal kazeiKbn As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String, ByVal beforeKeigenTokurei5_1Kbn As Boolean, ByVal afterKeigenTokurei5_1Kbn As Boolean, ByVal beforeKeigenTokurei5_2Kbn As Boolean, ByVal afterKeigenTokurei5_2Kbn As Boolean, ByVal beforeKeigenTokurei5_3Kbn As Boolean, ByVal afterKeigenTokurei5_3Kbn As Boolean)
        Me.Invoke(userContext, "ConvertStyle10Per", kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn, beforeKeigenTokurei5_1Kbn, afterKeigenTokurei5_1Kbn, beforeKeigenTokurei5_2Kbn, afterKeigenTokurei5_2Kbn, beforeKeigenTokurei5_3Kbn, afterKeigenTokurei5_3Kbn)
    End Sub


    ''' <summary>
    '''  国税確定申告R03応対
    ''' </summary>
    Public Sub ConvertStyleVR030(ByVal userContext As UserContextData, ByVal kazeiKubun As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String, ByVal beforeKeigenTokurei5_1Kbn As Boolean, ByVal afterKeigenTokurei5_1Kbn As Boolean, ByVal beforeKeigenTokurei5_2Kbn As Boolean, ByVal afterKeigenTokurei5_2Kbn As Boolean, ByVal beforeKeigenTokurei5_3Kbn As Boolean, ByVal afterKeigenTokurei5_3Kbn As Boolean)
        ' Takes the same thirteen values in the same order as ConvertStyle10Per, with the first
        ' one named kazeiKubun. It differs only in sending the operation name "ConvertStyleVR030".
        Me.Invoke(userContext, "ConvertStyleVR030", kazeiKubun, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn, beforeKeigenTokurei5_1Kbn, afterKeigenTokurei5_1Kbn, beforeKeigenTokurei5_2Kbn, afterKeigenTokurei5_2Kbn, beforeKeigenTokurei5_3Kbn, afterKeigenTokurei5_3Kbn)
    End Sub
    ''' <summary>
    ''' 国税確定申告R05応対
    ''' </summary>
    Public Sub ConvertStyleVR051(ByVal userContext As UserContextData, ByVal kazeiKubun As String, ByVal beforeShinkokushoYoshikiKbn As String, ByVal afterShinkokushoYoshikiKbn As String, ByVal beforeFuhyoYoshikiKbn As String, ByVal afterFuhyoYoshikiKbn As String, ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String, ByVal afterTokuKazeiShiireYoshikiSelectKbn As String, ByVal beforeKeigenTokurei5_1Kbn As Boolean, ByVal afterKeigenTokurei5_1Kbn As Boolean, ByVal beforeKeigenTokurei5_2Kbn As Boolean, ByVal afterKeigenTokurei5_2Kbn As Boolean, ByVal beforeKeigenTokurei5_3Kbn As Boolean, ByVal afterKeigenTokurei5_3Kbn As Boolean, ByVal beforeNiwaritokureiKbn As Boolean, ByVal afterNiwaritokureiKbn As Boolean)
        ' Appends the before and after Niwaritokurei flags as the fourteenth and fifteenth values
        ' after the ConvertStyleVR030 list. Callers of the older methods are unaffected because
        ' each keeps its own signature and operation name.
        Me.Invoke(userContext, "ConvertStyleVR051", kazeiKubun, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireYoshikiSelectKbn, afterTokuKazeiShiireYoshikiSelectKbn, beforeKeigenTokurei5_1Kbn, afterKeigenTokurei5_1Kbn, beforeKeigenTokurei5_2Kbn, afterKeigenTokurei5_2Kbn, beforeKeigenTokurei5_3Kbn, afterKeigenTokurei5_3Kbn, beforeNiwaritokureiKbn, afterNiwaritokureiKbn)
    End Sub
End Class

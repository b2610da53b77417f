' Wraps client lookups through the inherited Invoke, each sending the user context plus key values
' and casting the reply to ShzKojInyoShijiResultData. The three GetKomonsakiInfo overloads share
' one VB name but send distinct operation names. The compiler's choice of overload by argument
' types therefore decides which operation runs.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommon
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 消費税 顧問先情報（添付書類) Gateway
''' </summary>
''' <remarks>消費税 顧問先情報（添付書類) Gateway</remarks>
<ClassVersion("1.0.3")>
Public Class ShzKojInyoShijiBusinessLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    '''  内部ID指定で住民税事業所ビルから顧問先を取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>ShzKojInyoShijiResultData</returns>
    Public Function GetKomonsakiInfo(ByVal userContext As UserContextData, jimushoID As String, naibuID As Integer) As ShzKojInyoShijiResultData
        ' Chosen when the third argument is an Integer. A call such as
        ' GetKomonsakiInfo(userContext, jimushoID, 5) resolves here and sends "GetKomonsakiInfo1"
        ' with the office ID and 5.
        Return CType(Me.Invoke(userContext, "GetKomonsakiInfo1", jimushoID, naibuID), ShzKojInyoShijiResultData)
    End Function

    ''' <summary>
    '''  顧問先ID指定で住民税事業所ビルから顧問先を取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiID">顧問先ID</param>
    ''' <returns>ShzKojInyoShijiResultData</returns>
    Public Function GetKomonsakiInfo(ByVal userContext As UserContextData, jimushoID As String, komonsakiID As String) As ShzKojInyoShijiResultData
        ' Chosen when the third argument is a String, so passing a client ID as text sends
        ' "GetKomonsakiInfo2". Changing a parameter type here could make existing calls resolve to
        ' the other overload.
        Return CType(Me.Invoke(userContext, "GetKomonsakiInfo2", jimushoID, komonsakiID), ShzKojInyoShijiResultData)
    End Function


    ''' <summary>
    '''  親の内部IDから顧問先を取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="aoiroShinkokuKbn">青色申告書参照フラグ</param>
    ''' <param name="parentNaibuID">親の内部ID</param>
    ''' <returns>ShzKojInyoShijiResultData</returns>
    Public Function GetKomonsakiInfo(ByVal userContext As UserContextData, aoiroShinkokuKbn As Boolean, parentNaibuID As Integer, dataShurui As DataShurui) As ShzKojInyoShijiResultData
        ' Set apart from the other overloads by its Boolean second parameter and the extra
        ' dataShurui. It sends the three values in declared order under "GetKomonsakiInfo3".
        Return CType(Me.Invoke(userContext, "GetKomonsakiInfo3", aoiroShinkokuKbn, parentNaibuID, dataShurui), ShzKojInyoShijiResultData)
    End Function

    ''' <summary>
    '''  内部ID指定で住民税事業所ビルから顧問先、申告書共通を取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>ShzKojInyoShijiResultData</returns>
    Public Function GetKomonsakiShoriKbn(ByVal userContext As UserContextData, jimushoID As String, naibuID As Integer) As ShzKojInyoShijiResultData
        ' Takes the same key pair as the Integer overload of GetKomonsakiInfo, but sends it under
        ' its own operation name.
        Return CType(Me.Invoke(userContext, "GetKomonsakiShoriKbn", jimushoID, naibuID), ShzKojInyoShijiResultData)
    End Function

    ''' <summary>
    '''   印鑑登録抹消届から親内部IDを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>ShzKojInyoShijiResultData</returns>
    Public Function SelectInfoParentNaibuId(ByVal userContext As UserContextData, jimushoID As String, naibuID As Integer) As ShzKojInyoShijiResultData
        ' Sends the same jimushoID and naibuID pair again, this time as "SelectInfoParentNaibuId".
        Return CType(Me.Invoke(userContext, "SelectInfoParentNaibuId", jimushoID, naibuID), ShzKojInyoShijiResultData)
    End Function
End Class

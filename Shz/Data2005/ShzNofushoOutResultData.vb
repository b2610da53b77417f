' Carries a single output DataSet for the payment-slip result. The field has no initializer and
' the constructor sets nothing, so the property reads Nothing until a caller assigns it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.0.0")>
Public Class ShzNofushoOutResultData
    Inherits ResultData


#Region " プロパティ "

    Private m_ShzNofushoOutData As DataSet
    Public Property ShzNofushoOutData() As DataSet
        Get
            Return m_ShzNofushoOutData
        End Get
        Set(ByVal Value As DataSet)
            m_ShzNofushoOutData = Value
        End Set
    End Property



#End Region


#Region " コンストラクタ "

    Public Sub New()
    End Sub

#End Region

End Class

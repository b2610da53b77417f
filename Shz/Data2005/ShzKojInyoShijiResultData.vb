' Carries a single DataSet as the payload of a result built on ResultData, exposed through one
' read-write property.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports System.Data

'********************************************************************************
'*　クラス名　　　：　ShzKojInyoShijiResultData
'********************************************************************************
Public Class ShzKojInyoShijiResultData
    Inherits ResultData

    ''' <summary>
    ''' This starts as Nothing because no instance is created here, so readers must check it before
    ''' use.
    ''' </summary>
    Private m_ShzKojInyoShijiData As DataSet

    Public Property ShzKojInyoShijiData() As DataSet
        Get
            Return m_ShzKojInyoShijiData
        End Get
        Set(ByVal Value As DataSet)
            m_ShzKojInyoShijiData = Value
        End Set
    End Property
End Class

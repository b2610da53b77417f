Option Strict Off
Option Explicit On

#Region "using"

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Common.Data

#End Region

Partial Class frmShzV272Fuhyo2

    Inherits frmShz8PerTreePageBase

    Friend WithEvents lblFhyo2Kingaku81 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku7No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku6No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku5No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku4No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku3No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku61 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku51 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku31 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku161 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku202 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku201 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku212 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku211 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku231 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku221 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku222 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku193 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku192 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku191 As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2Kingaku23 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2Kingaku22 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2Kingaku19No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku236 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChosei As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku20No As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2Kingaku24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2Kingaku242 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku24No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku241 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku23No As Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuTaiou As Framework.UI.JalnorexLabel
    Friend WithEvents lbl95under As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiWari As Framework.UI.JalnorexLabel
    Friend WithEvents lbl5over As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku213 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku21No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku226 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku22No As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2Kingaku11 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2Kingaku101 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku111 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku14No As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2Kingaku14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2Kingaku13No As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo2Kingaku13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2Kingaku312 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku311 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku225 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku224 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku223 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku235 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku234 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku233 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku232 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
#Region "Shz2365データ定義クラス"
    Private ReadOnly Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            Return CommonDS.ShzKomonsakiInfoData
        End Get
    End Property
    Private ReadOnly Property ShzBase() As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property

    Private Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData
        Get
            Return CommonDS.ShzV272Fhyo2Ippan
        End Get
        Set(ByVal value As ShzV272Fhyo2IppanData)
            CommonDS.ShzV272Fhyo2Ippan = value
        End Set
    End Property
    Private ReadOnly Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData
        Get
            Return CommonDS.ShzV272Fhyo22Ippan
        End Get
    End Property
    Private ReadOnly Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData
        Get
            Return CommonDS.ShzV272ShinkokushoIppan
        End Get
    End Property

#End Region

End Class

' Base form that exposes its function control under a narrower type, found by name on first read,
' plus empty overridable hooks for derived forms.
Imports System.Windows.Forms

Public Class frmShzFormBase
    Inherits Framework.UI.FormBase

    Private m_UclBaseFunction As Framework.UI.JalnorexFunctionControl

    ''' <summary>
    ''' 功能控件引用(隐藏父类的对象,使用新类型)
    ''' </summary>
    Public Shadows Property FunctionControl() As Framework.UI.JalnorexFunctionControl
        Get
            '----------------------------------------------------
            If m_UclBaseFunction Is Nothing Then
                ' The search runs only while the field is Nothing, so a failed search repeats on
                ' each read, and a value assigned through the setter is kept.
                m_UclBaseFunction = Framework.UI.UIUtil.FindControl(Me, "JalnorexFunctionControl1")
            End If
            '----------------------------------------------------
            Return m_UclBaseFunction
        End Get
        Set(ByVal value As Framework.UI.JalnorexFunctionControl)
            m_UclBaseFunction = value
        End Set
    End Property
    ''' <summary>
    ''' These hooks do nothing here; subclasses override the ones they need.
    ''' </summary>
    Friend Overridable Sub SetData()

    End Sub
    Friend Overridable Sub ExecAutoCalc()
    End Sub
    Friend Overridable Sub ShowData()

    End Sub
End Class

Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzVR051Fuhyo23
    Inherits frmShz8PerTreePageBase

    Private m_syudoResultNumericEditors As New List(Of JalnorexResultNumericEditor)()
    Private m_disabledNumericEditors As New List(Of JalnorexNumericEditor)()

    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''Clean up any resources being used.
    '''</summary>
    '''<param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' A false disposing means finalization, so managed components are left untouched.
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base class still releases its resources if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

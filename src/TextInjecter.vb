Imports System.ComponentModel

''' <summary>
''' Designer extender that adds a MultiText property to every Control. The values are kept in this
''' component, not on the control.
''' </summary>
<ProvideProperty("MultiText", GetType(System.Windows.Forms.Control))>
Public Class TextInjecter
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.IExtenderProvider
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
    End Sub
    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Public Function CanExtend(extendee As Object) As Boolean Implements ComponentModel.IExtenderProvider.CanExtend
        Return TypeOf extendee Is Control
    End Function

    ''' <summary>
    ''' Weak keys mean an entry never keeps its control alive, and the entry disappears when the
    ''' control is collected.
    ''' </summary>
    Dim cwt As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Control, String)
    <Editor("System.ComponentModel.Design.MultilineStringEditor, System.Design, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(System.Drawing.Design.UITypeEditor))>
    <DisplayName("MultiText")>
    Public Function GetMultiText(control As Control) As String
        Dim [alias] As String
        If cwt.TryGetValue(control, [alias]) = True Then
            Return [alias]

        Else
            ' Also returned for a control whose text was never set.
            Return Nothing

        End If
    End Function

    Public Sub SetMultiText(control As Control, value As String)
        ' Add throws on an existing key, so the old entry is removed first. Nothing is stored as
        ' an ordinary value.
        cwt.Remove(control)
        cwt.Add(control, value)
    End Sub
End Class

' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which this
' machine cannot have: the control arrays that the designer files build, written from their callers.

''' <summary>
''' Controls under Short indices. The controls' events are forwarded from EndInit on, with the
''' control as sender, so that the designer's setting of Checked and Text raises no handler.
''' </summary>
Public MustInherit Class BaseControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly Indices As New Dictionary(Of T, Short)
    Private ReadOnly Items As New Dictionary(Of Short, T)
    Private Forwarding As Boolean

    Public Sub New(ByVal Container As IContainer)
        Container.Add(Me)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As T
        Get
            Return Items(Index)
        End Get
    End Property

    Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
        Indices(o) = Index
        Items(Index) = o
        If Forwarding Then HookUpEvents(o)
    End Sub

    Public Function GetIndex(ByVal o As T) As Short
        Return Indices(o)
    End Function

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        If Forwarding Then Return
        Forwarding = True
        For Each o As T In Items.Values
            HookUpEvents(o)
        Next
    End Sub

    Protected MustOverride Sub HookUpEvents(ByVal o As T)
End Class

Public Class LabelArray
    Inherits BaseControlArray(Of Label)

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    ''' <summary>
    ''' This stub forwards no Label events, whereas the library's LabelArray raises its labels'
    ''' events, such as Click, with the label as sender.
    ''' </summary>
    Protected Overrides Sub HookUpEvents(ByVal o As Label)
    End Sub
End Class

Public Class CheckBoxArray
    Inherits BaseControlArray(Of CheckBox)
    Public Event CheckStateChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpEvents(ByVal o As CheckBox)
        AddHandler o.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(s, e)
    End Sub
End Class

Public Class RadioButtonArray
    Inherits BaseControlArray(Of RadioButton)
    Public Event CheckedChanged As EventHandler
    Public Event Click As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpEvents(ByVal o As RadioButton)
        AddHandler o.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(s, e)
        AddHandler o.Click, Sub(s, e) RaiseEvent Click(s, e)
    End Sub
End Class

Public Class TextBoxArray
    Inherits BaseControlArray(Of TextBox)
    Public Event TextChanged As EventHandler
    Public Event Leave As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpEvents(ByVal o As TextBox)
        AddHandler o.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
        AddHandler o.Leave, Sub(s, e) RaiseEvent Leave(s, e)
    End Sub
End Class

Public Class ButtonArray
    Inherits BaseControlArray(Of Button)
    Public Event Click As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpEvents(ByVal o As Button)
        AddHandler o.Click, Sub(s, e) RaiseEvent Click(s, e)
    End Sub
End Class

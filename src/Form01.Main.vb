Partial Friend Class Form01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread. Without it, COM-backed
    ''' features such as the clipboard, drag and drop and common dialogs fail.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Run blocks until this form closes, and the application's message loop ends with it.
        Application.Run(Form01)
    End Sub

    ''' <summary>
    ''' The debugger steps over this code instead of stopping in it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer. Other managed objects may already be
        ' finalized then, so they are only touched when it is True.
        If Disposing Then
            ' components stays Nothing until designer code creates it, so this check prevents a
            ' null dereference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the window handle is always released.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Handles clauses bind through these WithEvents fields. Assigning a new control to a field
    ''' moves its handlers to that control, and renaming a field breaks those clauses.
    ''' </summary>
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
End Class

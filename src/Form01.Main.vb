Partial Friend Class Form01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs its UI thread to be a single-threaded apartment for its controls and
    ''' dialogs.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' The message loop runs until this form closes; its FormClosed handler also ends the
        ' program.
        Application.Run(Form01)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not from the finalizer
        ' path.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Hours offset: each edit rereads the file, shifting the displayed setting date and time.
    ''' </summary>
    Public WithEvents Text4 As System.Windows.Forms.TextBox
End Class

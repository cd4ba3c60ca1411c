' Designer half of a Windows Forms form that declares its labels, a timer, text boxes, buttons and
' a flow layout panel, and disposes of them. The constructor must run InitializeComponent before
' the controls are used. Dispose frees the components container first and then the form itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Until InitializeComponent runs, every control field below is still Nothing, so it must stay
    ''' the first call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет метод Dispose, чтобы очистить список компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components container
        ' throws.
        Try
            ' Owned components are freed only on an explicit Dispose (disposing True), not from
            ' the finalizer. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form is released last, after the components it holds.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to this control's events. Assigning a new
    ''' control to the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lGMTtime As System.Windows.Forms.Label
    Friend WithEvents llocaltime As System.Windows.Forms.Label
    ''' <summary>
    ''' A WinForms Timer raises Tick on the UI thread, and only while it is enabled.
    ''' </summary>
    Friend WithEvents tmrTime As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents mHoverTime As System.Windows.Forms.Label
    Friend WithEvents mButtons As System.Windows.Forms.Label
    Friend WithEvents mSpeed As System.Windows.Forms.Label
    Friend WithEvents mWheelLines As System.Windows.Forms.Label
    Friend WithEvents mWheel As System.Windows.Forms.Label
    Friend WithEvents mSwapped As System.Windows.Forms.Label
    Friend WithEvents lKDelay As System.Windows.Forms.Label
    Friend WithEvents lKSpeed As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' Each text box is declared next to a button, in pairs up to tSystem and Button8.
    ''' </summary>
    Friend WithEvents tDocuments As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tDesktop As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents tProgram As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tTemp As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents tSystem As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Buttons 9 through 22 are declared here with no text box beside them.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
End Class

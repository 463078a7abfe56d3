' Designer-generated half of a Windows Forms form: it declares the form's controls as WithEvents
' fields and records two path fields. The constructor builds the controls through
' InitializeComponent. Dispose releases the shared components container before handing off to the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a type, so it holds an Object; the initializer runs when the form is
    ''' constructed, before InitializeComponent, capturing the working directory at that moment, and
    ''' later directory changes don't update it.
    ''' </summary>
    Public AppDir = My.Computer.FileSystem.CurrentDirectory
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Public SteamSkinsDir

    ''' <summary>
    ''' Every control field below is Nothing until InitializeComponent returns, so nothing may touch
    ''' the controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched, so the container is released only on an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new instance to
    ''' one moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ATP As System.Windows.Forms.Panel
    Friend WithEvents ITCC As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ATCC As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BGP As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BGCC As System.Windows.Forms.Button
    Friend WithEvents BGBT As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents OthersTab As System.Windows.Forms.TabPage
    Friend WithEvents OP As System.Windows.Forms.Panel
    Friend WithEvents IGP As System.Windows.Forms.Panel
    Friend WithEvents OCC As System.Windows.Forms.Button
    Friend WithEvents IGCC As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OfP As System.Windows.Forms.Panel
    Friend WithEvents OfCC As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents FontTab As System.Windows.Forms.TabPage
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents MFC As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MFontT As System.Windows.Forms.Label
    Friend WithEvents SFC As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SFT As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents LFC As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LFT As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ChangeSkinsFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label25 As System.Windows.Forms.Label

End Class

' Declares the form's controls and its lifecycle: a menu strip whose items and separators are held
' in WithEvents fields, a checked list box and a Windows Forms timer, plus a few private state
' fields. The constructor builds the controls through InitializeComponent and only then sets
' UserFormInitialize to True. Dispose releases the component container before disposing the base
' form.
Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Field initializers run after MyBase.New and before InitializeComponent, so any event
        ' raised while the controls are being created sees UserFormInitialize as False; it becomes
        ' True only once every control exists.
        UserFormInitialize = True
        '  Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose runs even if releasing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' container is left alone.
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Public WithEvents Mnu_Template As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' WithEvents lets handlers bind to these fields through Handles clauses, and assigning a new
    ''' object to a field moves those handlers to it.
    ''' </summary>
    Public WithEvents Mnu_Option As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Vedomost As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Numeration As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Atribut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_PasteText As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_LineToFormat As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_RenameTab As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_CheckNomer As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Instruments As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_OpenListFormat As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_SaveListFormat As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_SelWindow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_SelAll As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_Print As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_PublishPrinter As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_PublishPDF As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_ExportExcel As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep5 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_VidelitRamki As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_NeVidelitRamki As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep6 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_VieportOFF As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_VieportON As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_ComSep7 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Mnu_Commands As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Lang As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_About As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Mnu_Exit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents ListBox_Sloi As System.Windows.Forms.CheckedListBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch the controls
    ''' directly.
    ''' </summary>
    Public WithEvents Timer_AutoFolderPrint As System.Windows.Forms.Timer
#End Region

    ''' <summary>
    ''' Starts False and is set to True only at the end of the constructor.
    ''' </summary>
    Dim UserFormInitialize As Boolean = False
    ''' <summary>
    ''' Each form instance gets its own list, which starts empty.
    ''' </summary>
    Dim colX As New List(Of Integer)
    Dim PerenosimStroku As Boolean = False
    ''' <summary>
    ''' Both indexes start at -1, which no list item can have, so they cannot match a real position
    ''' until something assigns them.
    ''' </summary>
    Dim fromIndex As Integer = -1
    Dim dragIndex As Integer = -1
End Class

Imports Revers.FOknoNumerationModul

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FOknoNumeration
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents Button_Start As Button
    Public WithEvents Button_Update As System.Windows.Forms.Button
    Public WithEvents Check_UdalitNomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents Check_UdalitVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_UdalitNomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Button_UdalitNomera As System.Windows.Forms.Button
    Public WithEvents Frame_Udalit As System.Windows.Forms.GroupBox
    Public WithEvents Check_DopolnitelnoIzmenitNomeraListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_IzmenitNomeraListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_IzmenitNomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents Check_DopolnitelnoIzmenitNomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents Check_IzmenitVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_PropuskTitul As System.Windows.Forms.CheckBox
    Public WithEvents Check_NaPervomNomeraListov As System.Windows.Forms.CheckBox
    Public WithEvents Text_DeltaNomerStranica As TextBox
    Public WithEvents Text_DeltaNomerList As TextBox
    Public WithEvents Check_NaPervomVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerStochkoi As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerAutoSozdat As System.Windows.Forms.CheckBox
    Public WithEvents Check_NaPervomNomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerNachalo As TextBox
    Public WithEvents TXT_DeltaList As System.Windows.Forms.Label
    Public WithEvents TXT_Plus2 As System.Windows.Forms.Label
    Public WithEvents TXT_Plus1 As System.Windows.Forms.Label
    Public WithEvents TXT_DeltaStranica As System.Windows.Forms.Label
    Public WithEvents TXT_NomerNachalo As System.Windows.Forms.Label
    Public WithEvents TXT_Minus1 As System.Windows.Forms.Label
    Public WithEvents TXT_Minus2 As System.Windows.Forms.Label
    Public WithEvents Frame_NomerParametri As System.Windows.Forms.GroupBox
    Public WithEvents Check_NomerPoLeyout As System.Windows.Forms.CheckBox
    Public WithEvents Option_FormatOrigNomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format00Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format0000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Check_NomerPrefiks As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerPrefiks As TextBox
    Public WithEvents Check_NomerSuffiks As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerSuffiks As TextBox
    Public WithEvents TXT_FormatNomer As System.Windows.Forms.Label
    Public WithEvents Frame_Dopolnitelno As System.Windows.Forms.GroupBox
    Public WithEvents TXT_TablStarNoLista As System.Windows.Forms.Label
    Public WithEvents TXT_TablStarNoStranici As System.Windows.Forms.Label
    Public WithEvents TXT_TablNewNoStranici As System.Windows.Forms.Label
    Public WithEvents TXT_TablStarVsegoListov As System.Windows.Forms.Label
    Public WithEvents TXT_TablNewVsegoListov As Label
    Public WithEvents TXT_TablNewNoLista As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNumeration))
        Me.Check_NomerPoLeyout = New System.Windows.Forms.CheckBox()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.Frame_Udalit = New System.Windows.Forms.GroupBox()
        Me.Check_UdalitNomerStranici = New System.Windows.Forms.CheckBox()
        Me.Check_UdalitVsegoListov = New System.Windows.Forms.CheckBox()
        Me.Check_UdalitNomerLista = New System.Windows.Forms.CheckBox()
        Me.Button_UdalitNomera = New System.Windows.Forms.Button()
        Me.Frame_NomerParametri = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Text_NomerNachalo = New System.Windows.Forms.TextBox()
        Me.TXT_NomerNachalo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Check_IzmenitNomerStranici = New System.Windows.Forms.CheckBox()
        Me.Check_IzmenitNomeraListov = New System.Windows.Forms.CheckBox()
        Me.Check_IzmenitVsegoListov = New System.Windows.Forms.CheckBox()
        Me.Check_RegenPosle = New System.Windows.Forms.CheckBox()
        Me.Check_NaPervomNomeraListov = New System.Windows.Forms.CheckBox()
        Me.Check_NaPervomVsegoListov = New System.Windows.Forms.CheckBox()
        Me.Check_NaPervomNomerStranici = New System.Windows.Forms.CheckBox()
        Me.Check_PropuskTitul = New System.Windows.Forms.CheckBox()
        Me.Check_NomerAutoSozdat = New System.Windows.Forms.CheckBox()
        Me.Check_NomerStochkoi = New System.Windows.Forms.CheckBox()
        Me.Text_DeltaNomerStranica = New System.Windows.Forms.TextBox()
        Me.Text_DeltaNomerList = New System.Windows.Forms.TextBox()
        Me.TXT_DeltaList = New System.Windows.Forms.Label()
        Me.TXT_Plus2 = New System.Windows.Forms.Label()
        Me.TXT_Plus1 = New System.Windows.Forms.Label()
        Me.TXT_DeltaStranica = New System.Windows.Forms.Label()
        Me.TXT_Minus1 = New System.Windows.Forms.Label()
        Me.TXT_Minus2 = New System.Windows.Forms.Label()
        Me.Check_DopolnitelnoIzmenitNomeraListov = New System.Windows.Forms.CheckBox()
        Me.Check_DopolnitelnoIzmenitNomerStranici = New System.Windows.Forms.CheckBox()
        Me.Frame_Dopolnitelno = New System.Windows.Forms.GroupBox()
        Me.Option_FormatOrigNomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format00Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format000Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format0000Nomer = New System.Windows.Forms.RadioButton()
        Me.Check_NomerPrefiks = New System.Windows.Forms.CheckBox()
        Me.Text_NomerPrefiks = New System.Windows.Forms.TextBox()
        Me.Check_NomerSuffiks = New System.Windows.Forms.CheckBox()
        Me.Text_NomerSuffiks = New System.Windows.Forms.TextBox()
        Me.TXT_FormatNomer = New System.Windows.Forms.Label()
        Me.TXT_TablStarNoLista = New System.Windows.Forms.Label()
        Me.TXT_TablStarNoStranici = New System.Windows.Forms.Label()
        Me.TXT_TablNewNoStranici = New System.Windows.Forms.Label()
        Me.TXT_TablStarVsegoListov = New System.Windows.Forms.Label()
        Me.TXT_TablNewVsegoListov = New System.Windows.Forms.Label()
        Me.TXT_TablNewNoLista = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TXT_NumerNoElementDelete = New System.Windows.Forms.Label()
        Me.TXT_NumerNumerationComplete = New System.Windows.Forms.Label()
        Me.Tablica = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Frame_Udalit.SuspendLayout()
        Me.Frame_NomerParametri.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Frame_Dopolnitelno.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check_NomerPoLeyout
        '
        resources.ApplyResources(Me.Check_NomerPoLeyout, "Check_NomerPoLeyout")
        Me.Check_NomerPoLeyout.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerPoLeyout.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerPoLeyout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerPoLeyout.Name = "Check_NomerPoLeyout"
        Me.Check_NomerPoLeyout.UseVisualStyleBackColor = True
        '
        'Button_Start
        '
        Me.Button_Start.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Start.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Button_Start, "Button_Start")
        Me.Button_Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'Button_Update
        '
        Me.Button_Update.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Update.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Update.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Update, "Button_Update")
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.UseVisualStyleBackColor = True
        '
        'Frame_Udalit
        '
        Me.Frame_Udalit.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Udalit.Controls.Add(Me.Check_UdalitNomerStranici)
        Me.Frame_Udalit.Controls.Add(Me.Check_UdalitVsegoListov)
        Me.Frame_Udalit.Controls.Add(Me.Check_UdalitNomerLista)
        Me.Frame_Udalit.Controls.Add(Me.Button_UdalitNomera)
        Me.Frame_Udalit.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Udalit, "Frame_Udalit")
        Me.Frame_Udalit.Name = "Frame_Udalit"
        Me.Frame_Udalit.TabStop = False
        '
        'Check_UdalitNomerStranici
        '
        resources.ApplyResources(Me.Check_UdalitNomerStranici, "Check_UdalitNomerStranici")
        Me.Check_UdalitNomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UdalitNomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UdalitNomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UdalitNomerStranici.Name = "Check_UdalitNomerStranici"
        Me.Check_UdalitNomerStranici.UseVisualStyleBackColor = True
        '
        'Check_UdalitVsegoListov
        '
        resources.ApplyResources(Me.Check_UdalitVsegoListov, "Check_UdalitVsegoListov")
        Me.Check_UdalitVsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UdalitVsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UdalitVsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UdalitVsegoListov.Name = "Check_UdalitVsegoListov"
        Me.Check_UdalitVsegoListov.UseVisualStyleBackColor = True
        '
        'Check_UdalitNomerLista
        '
        resources.ApplyResources(Me.Check_UdalitNomerLista, "Check_UdalitNomerLista")
        Me.Check_UdalitNomerLista.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UdalitNomerLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UdalitNomerLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UdalitNomerLista.Name = "Check_UdalitNomerLista"
        Me.Check_UdalitNomerLista.UseVisualStyleBackColor = True
        '
        'Button_UdalitNomera
        '
        Me.Button_UdalitNomera.BackColor = System.Drawing.SystemColors.Control
        Me.Button_UdalitNomera.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_UdalitNomera.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_UdalitNomera, "Button_UdalitNomera")
        Me.Button_UdalitNomera.Name = "Button_UdalitNomera"
        Me.Button_UdalitNomera.UseVisualStyleBackColor = True
        '
        'Frame_NomerParametri
        '
        Me.Frame_NomerParametri.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_NomerParametri.Controls.Add(Me.TableLayoutPanel7)
        Me.Frame_NomerParametri.Controls.Add(Me.TableLayoutPanel6)
        Me.Frame_NomerParametri.Controls.Add(Me.Text_DeltaNomerStranica)
        Me.Frame_NomerParametri.Controls.Add(Me.Text_DeltaNomerList)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_DeltaList)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_Plus2)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_Plus1)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_DeltaStranica)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_Minus1)
        Me.Frame_NomerParametri.Controls.Add(Me.TXT_Minus2)
        Me.Frame_NomerParametri.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_NomerParametri, "Frame_NomerParametri")
        Me.Frame_NomerParametri.Name = "Frame_NomerParametri"
        Me.Frame_NomerParametri.TabStop = False
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NomerNachalo, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_NomerNachalo, 0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'Text_NomerNachalo
        '
        Me.Text_NomerNachalo.AcceptsReturn = True
        Me.Text_NomerNachalo.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerNachalo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerNachalo.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerNachalo, "Text_NomerNachalo")
        Me.Text_NomerNachalo.Name = "Text_NomerNachalo"
        '
        'TXT_NomerNachalo
        '
        resources.ApplyResources(Me.TXT_NomerNachalo, "TXT_NomerNachalo")
        Me.TXT_NomerNachalo.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_NomerNachalo.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_NomerNachalo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_NomerNachalo.Name = "TXT_NomerNachalo"
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Check_IzmenitNomerStranici, 0, 11)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_IzmenitNomeraListov, 0, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_IzmenitVsegoListov, 0, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_RegenPosle, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_NaPervomNomeraListov, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_NaPervomVsegoListov, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_NaPervomNomerStranici, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_PropuskTitul, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_NomerAutoSozdat, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Check_NomerStochkoi, 0, 6)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'Check_IzmenitNomerStranici
        '
        resources.ApplyResources(Me.Check_IzmenitNomerStranici, "Check_IzmenitNomerStranici")
        Me.Check_IzmenitNomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_IzmenitNomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_IzmenitNomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_IzmenitNomerStranici.Name = "Check_IzmenitNomerStranici"
        Me.Check_IzmenitNomerStranici.UseVisualStyleBackColor = True
        '
        'Check_IzmenitNomeraListov
        '
        resources.ApplyResources(Me.Check_IzmenitNomeraListov, "Check_IzmenitNomeraListov")
        Me.Check_IzmenitNomeraListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_IzmenitNomeraListov.Checked = True
        Me.Check_IzmenitNomeraListov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_IzmenitNomeraListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_IzmenitNomeraListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_IzmenitNomeraListov.Name = "Check_IzmenitNomeraListov"
        Me.Check_IzmenitNomeraListov.UseVisualStyleBackColor = True
        '
        'Check_IzmenitVsegoListov
        '
        resources.ApplyResources(Me.Check_IzmenitVsegoListov, "Check_IzmenitVsegoListov")
        Me.Check_IzmenitVsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_IzmenitVsegoListov.Checked = True
        Me.Check_IzmenitVsegoListov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_IzmenitVsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_IzmenitVsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_IzmenitVsegoListov.Name = "Check_IzmenitVsegoListov"
        Me.Check_IzmenitVsegoListov.UseVisualStyleBackColor = True
        '
        'Check_RegenPosle
        '
        resources.ApplyResources(Me.Check_RegenPosle, "Check_RegenPosle")
        Me.Check_RegenPosle.BackColor = System.Drawing.SystemColors.Control
        Me.Check_RegenPosle.Checked = True
        Me.Check_RegenPosle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_RegenPosle.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_RegenPosle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_RegenPosle.Name = "Check_RegenPosle"
        Me.Check_RegenPosle.UseVisualStyleBackColor = True
        '
        'Check_NaPervomNomeraListov
        '
        resources.ApplyResources(Me.Check_NaPervomNomeraListov, "Check_NaPervomNomeraListov")
        Me.Check_NaPervomNomeraListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NaPervomNomeraListov.Checked = True
        Me.Check_NaPervomNomeraListov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NaPervomNomeraListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NaPervomNomeraListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NaPervomNomeraListov.Name = "Check_NaPervomNomeraListov"
        Me.Check_NaPervomNomeraListov.UseVisualStyleBackColor = True
        '
        'Check_NaPervomVsegoListov
        '
        resources.ApplyResources(Me.Check_NaPervomVsegoListov, "Check_NaPervomVsegoListov")
        Me.Check_NaPervomVsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NaPervomVsegoListov.Checked = True
        Me.Check_NaPervomVsegoListov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NaPervomVsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NaPervomVsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NaPervomVsegoListov.Name = "Check_NaPervomVsegoListov"
        Me.Check_NaPervomVsegoListov.UseVisualStyleBackColor = True
        '
        'Check_NaPervomNomerStranici
        '
        resources.ApplyResources(Me.Check_NaPervomNomerStranici, "Check_NaPervomNomerStranici")
        Me.Check_NaPervomNomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NaPervomNomerStranici.Checked = True
        Me.Check_NaPervomNomerStranici.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NaPervomNomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NaPervomNomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NaPervomNomerStranici.Name = "Check_NaPervomNomerStranici"
        Me.Check_NaPervomNomerStranici.UseVisualStyleBackColor = True
        '
        'Check_PropuskTitul
        '
        resources.ApplyResources(Me.Check_PropuskTitul, "Check_PropuskTitul")
        Me.Check_PropuskTitul.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PropuskTitul.Checked = True
        Me.Check_PropuskTitul.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_PropuskTitul.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PropuskTitul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PropuskTitul.Name = "Check_PropuskTitul"
        Me.Check_PropuskTitul.UseVisualStyleBackColor = True
        '
        'Check_NomerAutoSozdat
        '
        resources.ApplyResources(Me.Check_NomerAutoSozdat, "Check_NomerAutoSozdat")
        Me.Check_NomerAutoSozdat.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerAutoSozdat.Checked = True
        Me.Check_NomerAutoSozdat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NomerAutoSozdat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerAutoSozdat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerAutoSozdat.Name = "Check_NomerAutoSozdat"
        Me.Check_NomerAutoSozdat.UseVisualStyleBackColor = True
        '
        'Check_NomerStochkoi
        '
        resources.ApplyResources(Me.Check_NomerStochkoi, "Check_NomerStochkoi")
        Me.Check_NomerStochkoi.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerStochkoi.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerStochkoi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerStochkoi.Name = "Check_NomerStochkoi"
        Me.Check_NomerStochkoi.UseVisualStyleBackColor = True
        '
        'Text_DeltaNomerStranica
        '
        Me.Text_DeltaNomerStranica.AcceptsReturn = True
        Me.Text_DeltaNomerStranica.BackColor = System.Drawing.SystemColors.Window
        Me.Text_DeltaNomerStranica.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_DeltaNomerStranica.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_DeltaNomerStranica, "Text_DeltaNomerStranica")
        Me.Text_DeltaNomerStranica.Name = "Text_DeltaNomerStranica"
        '
        'Text_DeltaNomerList
        '
        Me.Text_DeltaNomerList.AcceptsReturn = True
        Me.Text_DeltaNomerList.BackColor = System.Drawing.SystemColors.Window
        Me.Text_DeltaNomerList.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_DeltaNomerList.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_DeltaNomerList, "Text_DeltaNomerList")
        Me.Text_DeltaNomerList.Name = "Text_DeltaNomerList"
        '
        'TXT_DeltaList
        '
        resources.ApplyResources(Me.TXT_DeltaList, "TXT_DeltaList")
        Me.TXT_DeltaList.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_DeltaList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_DeltaList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_DeltaList.Name = "TXT_DeltaList"
        '
        'TXT_Plus2
        '
        resources.ApplyResources(Me.TXT_Plus2, "TXT_Plus2")
        Me.TXT_Plus2.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Plus2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Plus2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Plus2.Name = "TXT_Plus2"
        '
        'TXT_Plus1
        '
        resources.ApplyResources(Me.TXT_Plus1, "TXT_Plus1")
        Me.TXT_Plus1.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Plus1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Plus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Plus1.Name = "TXT_Plus1"
        '
        'TXT_DeltaStranica
        '
        resources.ApplyResources(Me.TXT_DeltaStranica, "TXT_DeltaStranica")
        Me.TXT_DeltaStranica.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_DeltaStranica.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_DeltaStranica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_DeltaStranica.Name = "TXT_DeltaStranica"
        '
        'TXT_Minus1
        '
        resources.ApplyResources(Me.TXT_Minus1, "TXT_Minus1")
        Me.TXT_Minus1.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Minus1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Minus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Minus1.Name = "TXT_Minus1"
        '
        'TXT_Minus2
        '
        Me.TXT_Minus2.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Minus2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TXT_Minus2, "TXT_Minus2")
        Me.TXT_Minus2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Minus2.Name = "TXT_Minus2"
        '
        'Check_DopolnitelnoIzmenitNomeraListov
        '
        resources.ApplyResources(Me.Check_DopolnitelnoIzmenitNomeraListov, "Check_DopolnitelnoIzmenitNomeraListov")
        Me.Check_DopolnitelnoIzmenitNomeraListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_DopolnitelnoIzmenitNomeraListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_DopolnitelnoIzmenitNomeraListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_DopolnitelnoIzmenitNomeraListov.Name = "Check_DopolnitelnoIzmenitNomeraListov"
        Me.Check_DopolnitelnoIzmenitNomeraListov.UseVisualStyleBackColor = True
        '
        'Check_DopolnitelnoIzmenitNomerStranici
        '
        resources.ApplyResources(Me.Check_DopolnitelnoIzmenitNomerStranici, "Check_DopolnitelnoIzmenitNomerStranici")
        Me.Check_DopolnitelnoIzmenitNomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_DopolnitelnoIzmenitNomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_DopolnitelnoIzmenitNomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_DopolnitelnoIzmenitNomerStranici.Name = "Check_DopolnitelnoIzmenitNomerStranici"
        Me.Check_DopolnitelnoIzmenitNomerStranici.UseVisualStyleBackColor = True
        '
        'Frame_Dopolnitelno
        '
        Me.Frame_Dopolnitelno.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Dopolnitelno.Controls.Add(Me.Check_DopolnitelnoIzmenitNomeraListov)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Check_NomerPoLeyout)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Check_DopolnitelnoIzmenitNomerStranici)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Option_FormatOrigNomer)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Option_Format00Nomer)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Option_Format000Nomer)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Option_Format0000Nomer)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Check_NomerPrefiks)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Text_NomerPrefiks)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Check_NomerSuffiks)
        Me.Frame_Dopolnitelno.Controls.Add(Me.Text_NomerSuffiks)
        Me.Frame_Dopolnitelno.Controls.Add(Me.TXT_FormatNomer)
        Me.Frame_Dopolnitelno.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Dopolnitelno, "Frame_Dopolnitelno")
        Me.Frame_Dopolnitelno.Name = "Frame_Dopolnitelno"
        Me.Frame_Dopolnitelno.TabStop = False
        '
        'Option_FormatOrigNomer
        '
        resources.ApplyResources(Me.Option_FormatOrigNomer, "Option_FormatOrigNomer")
        Me.Option_FormatOrigNomer.BackColor = System.Drawing.SystemColors.Control
        Me.Option_FormatOrigNomer.Checked = True
        Me.Option_FormatOrigNomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_FormatOrigNomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_FormatOrigNomer.Name = "Option_FormatOrigNomer"
        Me.Option_FormatOrigNomer.TabStop = True
        Me.Option_FormatOrigNomer.UseVisualStyleBackColor = True
        '
        'Option_Format00Nomer
        '
        resources.ApplyResources(Me.Option_Format00Nomer, "Option_Format00Nomer")
        Me.Option_Format00Nomer.BackColor = System.Drawing.SystemColors.Control
        Me.Option_Format00Nomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_Format00Nomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_Format00Nomer.Name = "Option_Format00Nomer"
        Me.Option_Format00Nomer.TabStop = True
        Me.Option_Format00Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format000Nomer
        '
        resources.ApplyResources(Me.Option_Format000Nomer, "Option_Format000Nomer")
        Me.Option_Format000Nomer.BackColor = System.Drawing.SystemColors.Control
        Me.Option_Format000Nomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_Format000Nomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_Format000Nomer.Name = "Option_Format000Nomer"
        Me.Option_Format000Nomer.TabStop = True
        Me.Option_Format000Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format0000Nomer
        '
        resources.ApplyResources(Me.Option_Format0000Nomer, "Option_Format0000Nomer")
        Me.Option_Format0000Nomer.BackColor = System.Drawing.SystemColors.Control
        Me.Option_Format0000Nomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_Format0000Nomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_Format0000Nomer.Name = "Option_Format0000Nomer"
        Me.Option_Format0000Nomer.TabStop = True
        Me.Option_Format0000Nomer.UseVisualStyleBackColor = True
        '
        'Check_NomerPrefiks
        '
        resources.ApplyResources(Me.Check_NomerPrefiks, "Check_NomerPrefiks")
        Me.Check_NomerPrefiks.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerPrefiks.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerPrefiks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerPrefiks.Name = "Check_NomerPrefiks"
        Me.Check_NomerPrefiks.UseVisualStyleBackColor = True
        '
        'Text_NomerPrefiks
        '
        Me.Text_NomerPrefiks.AcceptsReturn = True
        Me.Text_NomerPrefiks.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerPrefiks.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerPrefiks.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerPrefiks, "Text_NomerPrefiks")
        Me.Text_NomerPrefiks.Name = "Text_NomerPrefiks"
        '
        'Check_NomerSuffiks
        '
        resources.ApplyResources(Me.Check_NomerSuffiks, "Check_NomerSuffiks")
        Me.Check_NomerSuffiks.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerSuffiks.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerSuffiks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerSuffiks.Name = "Check_NomerSuffiks"
        Me.Check_NomerSuffiks.UseVisualStyleBackColor = True
        '
        'Text_NomerSuffiks
        '
        Me.Text_NomerSuffiks.AcceptsReturn = True
        Me.Text_NomerSuffiks.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerSuffiks.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerSuffiks.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerSuffiks, "Text_NomerSuffiks")
        Me.Text_NomerSuffiks.Name = "Text_NomerSuffiks"
        '
        'TXT_FormatNomer
        '
        resources.ApplyResources(Me.TXT_FormatNomer, "TXT_FormatNomer")
        Me.TXT_FormatNomer.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_FormatNomer.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_FormatNomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_FormatNomer.Name = "TXT_FormatNomer"
        '
        'TXT_TablStarNoLista
        '
        resources.ApplyResources(Me.TXT_TablStarNoLista, "TXT_TablStarNoLista")
        Me.TXT_TablStarNoLista.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablStarNoLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablStarNoLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablStarNoLista.Name = "TXT_TablStarNoLista"
        '
        'TXT_TablStarNoStranici
        '
        resources.ApplyResources(Me.TXT_TablStarNoStranici, "TXT_TablStarNoStranici")
        Me.TXT_TablStarNoStranici.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablStarNoStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablStarNoStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablStarNoStranici.Name = "TXT_TablStarNoStranici"
        '
        'TXT_TablNewNoStranici
        '
        resources.ApplyResources(Me.TXT_TablNewNoStranici, "TXT_TablNewNoStranici")
        Me.TXT_TablNewNoStranici.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablNewNoStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablNewNoStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablNewNoStranici.Name = "TXT_TablNewNoStranici"
        '
        'TXT_TablStarVsegoListov
        '
        resources.ApplyResources(Me.TXT_TablStarVsegoListov, "TXT_TablStarVsegoListov")
        Me.TXT_TablStarVsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablStarVsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablStarVsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablStarVsegoListov.Name = "TXT_TablStarVsegoListov"
        '
        'TXT_TablNewVsegoListov
        '
        resources.ApplyResources(Me.TXT_TablNewVsegoListov, "TXT_TablNewVsegoListov")
        Me.TXT_TablNewVsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablNewVsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablNewVsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablNewVsegoListov.Name = "TXT_TablNewVsegoListov"
        '
        'TXT_TablNewNoLista
        '
        resources.ApplyResources(Me.TXT_TablNewNoLista, "TXT_TablNewNoLista")
        Me.TXT_TablNewNoLista.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_TablNewNoLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_TablNewNoLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_TablNewNoLista.Name = "TXT_TablNewNoLista"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UserNewProgressBar, 0, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Button_Cancel, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button_Update, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button_Start, 2, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Cancel, "Button_Cancel")
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Controls.Add(Me.TXT_TablStarNoLista)
        Me.Panel1.Controls.Add(Me.TXT_TablNewVsegoListov)
        Me.Panel1.Controls.Add(Me.TXT_TablStarVsegoListov)
        Me.Panel1.Controls.Add(Me.TXT_TablNewNoLista)
        Me.Panel1.Controls.Add(Me.TXT_TablNewNoStranici)
        Me.Panel1.Controls.Add(Me.TXT_TablStarNoStranici)
        Me.Panel1.Controls.Add(Me.Tablica)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_NumerNoElementDelete)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_NumerNumerationComplete)
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'TXT_NumerNoElementDelete
        '
        resources.ApplyResources(Me.TXT_NumerNoElementDelete, "TXT_NumerNoElementDelete")
        Me.TXT_NumerNoElementDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NumerNoElementDelete.Name = "TXT_NumerNoElementDelete"
        '
        'TXT_NumerNumerationComplete
        '
        resources.ApplyResources(Me.TXT_NumerNumerationComplete, "TXT_NumerNumerationComplete")
        Me.TXT_NumerNumerationComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NumerNumerationComplete.Name = "TXT_NumerNumerationComplete"
        '
        'Tablica
        '
        Me.Tablica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tablica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        resources.ApplyResources(Me.Tablica, "Tablica")
        Me.Tablica.Name = "Tablica"
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'UserNewProgressBar
        '
        resources.ApplyResources(Me.UserNewProgressBar, "UserNewProgressBar")
        Me.UserNewProgressBar.Maximum = 100
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.TextString = ""
        Me.UserNewProgressBar.Value = 0
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Frame_Udalit, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Frame_Dopolnitelno, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Frame_NomerParametri, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Save, "Button_Save")
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_Default
        '
        Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Default, "Button_Default")
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.UseVisualStyleBackColor = True
        '
        'FOknoNumeration
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "FOknoNumeration"
        Me.Frame_Udalit.ResumeLayout(False)
        Me.Frame_Udalit.PerformLayout()
        Me.Frame_NomerParametri.ResumeLayout(False)
        Me.Frame_NomerParametri.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Frame_Dopolnitelno.ResumeLayout(False)
        Me.Frame_Dopolnitelno.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Tablica As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TXT_NumerNoElementDelete As Label
    Friend WithEvents TXT_NumerNumerationComplete As Label
    Public WithEvents Button_Default As Button
    Public WithEvents Button_Save As Button
    Friend WithEvents UserNewProgressBar As UserNewProgressBar
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Public WithEvents Check_RegenPosle As CheckBox
    Public WithEvents Button_Cancel As Button
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
#End Region
End Class

Partial Class FOknoNastrShtampTablica
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel5 = New TableLayoutPanel()
        Me.Frame_ParamShtamp = New GroupBox()
        Me.Panel1 = New Panel()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.Check_UchitivatCoordinatiForm = New CheckBox()
        Me.Check_NomeraSozdaniTablicei = New CheckBox()
        Me.Check_IacheikaSnizuVerh = New CheckBox()
        Me.Frame_ShtampTablica = New GroupBox()
        Me.TXT_Galochki = New Label()
        Me.Picture_Verh = New PictureBox()
        Me.Frame_Titul = New GroupBox()
        Me.Panel7 = New Panel()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.Label3 = New Label()
        Me.Check_ShifrTitul = New CheckBox()
        Me.Label4 = New Label()
        Me.Text_ShifrXTitul = New TextBox()
        Me.Text_ShifrYTitul = New TextBox()
        Me.Check_NomerListaTitul = New CheckBox()
        Me.Label5 = New Label()
        Me.Text_NomerListaXTitul = New TextBox()
        Me.Text_NomerListaYTitul = New TextBox()
        Me.Check_VsegoListovTitul = New CheckBox()
        Me.Label6 = New Label()
        Me.Text_VsegoListovXTitul = New TextBox()
        Me.Text_VsegoListovYTitul = New TextBox()
        Me.Check_NaimenovanieTitul = New CheckBox()
        Me.Label7 = New Label()
        Me.Text_NaimenovanieXTitul = New TextBox()
        Me.Text_NaimenovanieYTitul = New TextBox()
        Me.Check_NomerStraniciTitul = New CheckBox()
        Me.Label8 = New Label()
        Me.Text_NomerStraniciXTitul = New TextBox()
        Me.Text_NomerStraniciYTitul = New TextBox()
        Me.Check_ReviziaTitul = New CheckBox()
        Me.Label9 = New Label()
        Me.Text_ReviziaXTitul = New TextBox()
        Me.Text_ReviziaYTitul = New TextBox()
        Me.Frame_Forma3 = New GroupBox()
        Me.Panel2 = New Panel()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.TXT_Forma3 = New Label()
        Me.TXT_X3 = New Label()
        Me.TXT_Y3 = New Label()
        Me.Check_ShifrForm3 = New CheckBox()
        Me.TXT_ShifrForm3 = New Label()
        Me.Text_ShifrXForm3 = New TextBox()
        Me.Text_ShifrYForm3 = New TextBox()
        Me.Check_NomerListaForm3 = New CheckBox()
        Me.TXT_NomerListForm3 = New Label()
        Me.Text_NomerListaXForm3 = New TextBox()
        Me.Text_NomerListaYForm3 = New TextBox()
        Me.Check_VsegoListovForm3 = New CheckBox()
        Me.TXT_VsegoListovForm3 = New Label()
        Me.Text_VsegoListovXForm3 = New TextBox()
        Me.Text_VsegoListovYForm3 = New TextBox()
        Me.Check_NaimenovanieForm3 = New CheckBox()
        Me.TXT_NaimenovanieForm3 = New Label()
        Me.Text_NaimenovanieXForm3 = New TextBox()
        Me.Text_NaimenovanieYForm3 = New TextBox()
        Me.Check_NomerStraniciForm3 = New CheckBox()
        Me.TXT_NomerStraniciForm3 = New Label()
        Me.Text_NomerStraniciXForm3 = New TextBox()
        Me.Text_NomerStraniciYForm3 = New TextBox()
        Me.Check_ReviziaForm3 = New CheckBox()
        Me.TXT_ReviziaForm3 = New Label()
        Me.Text_ReviziaXForm3 = New TextBox()
        Me.Text_ReviziaYForm3 = New TextBox()
        Me.Frame_Forma5 = New GroupBox()
        Me.Panel3 = New Panel()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.TXT_Forma5 = New Label()
        Me.TXT_X5 = New Label()
        Me.TXT_Y5 = New Label()
        Me.Check_ShifrForm5 = New CheckBox()
        Me.TXT_ShifrForm5 = New Label()
        Me.Text_ShifrXForm5 = New TextBox()
        Me.Text_ShifrYForm5 = New TextBox()
        Me.Check_NomerListaForm5 = New CheckBox()
        Me.TXT_NomerListForm5 = New Label()
        Me.Text_NomerListaXForm5 = New TextBox()
        Me.Text_NomerListaYForm5 = New TextBox()
        Me.Check_VsegoListovForm5 = New CheckBox()
        Me.TXT_VsegoListovForm5 = New Label()
        Me.Text_VsegoListovXForm5 = New TextBox()
        Me.Text_VsegoListovYForm5 = New TextBox()
        Me.Check_NaimenovanieForm5 = New CheckBox()
        Me.TXT_NaimenovanieForm5 = New Label()
        Me.Text_NaimenovanieXForm5 = New TextBox()
        Me.Text_NaimenovanieYForm5 = New TextBox()
        Me.Check_NomerStraniciForm5 = New CheckBox()
        Me.TXT_NomerStraniciForm5 = New Label()
        Me.Text_NomerStraniciXForm5 = New TextBox()
        Me.Text_NomerStraniciYForm5 = New TextBox()
        Me.Check_ReviziaForm5 = New CheckBox()
        Me.TXT_ReviziaForm5 = New Label()
        Me.Text_ReviziaXForm5 = New TextBox()
        Me.Text_ReviziaYForm5 = New TextBox()
        Me.Frame_Forma6 = New GroupBox()
        Me.Panel4 = New Panel()
        Me.TableLayoutPanel7 = New TableLayoutPanel()
        Me.TXT_Forma6 = New Label()
        Me.TXT_X6 = New Label()
        Me.TXT_Y6 = New Label()
        Me.Check_ShifrForm6 = New CheckBox()
        Me.TXT_ShifrForm6 = New Label()
        Me.Text_ShifrXForm6 = New TextBox()
        Me.Text_ShifrYForm6 = New TextBox()
        Me.Check_NomerListaForm6 = New CheckBox()
        Me.TXT_NomerListForm6 = New Label()
        Me.Text_NomerListaXForm6 = New TextBox()
        Me.Text_NomerListaYForm6 = New TextBox()
        Me.Check_VsegoListovForm6 = New CheckBox()
        Me.TXT_VsegoListovForm6 = New Label()
        Me.Text_VsegoListovXForm6 = New TextBox()
        Me.Text_VsegoListovYForm6 = New TextBox()
        Me.Check_NaimenovanieForm6 = New CheckBox()
        Me.TXT_NaimenovanieForm6 = New Label()
        Me.Text_NaimenovanieXForm6 = New TextBox()
        Me.Text_NaimenovanieYForm6 = New TextBox()
        Me.Check_NomerStraniciForm6 = New CheckBox()
        Me.TXT_NomerStraniciForm6 = New Label()
        Me.Text_NomerStraniciXForm6 = New TextBox()
        Me.Text_NomerStraniciYForm6 = New TextBox()
        Me.Check_ReviziaForm6 = New CheckBox()
        Me.TXT_ReviziaForm6 = New Label()
        Me.Text_ReviziaXForm6 = New TextBox()
        Me.Text_ReviziaYForm6 = New TextBox()
        Me.GroupBox1 = New GroupBox()
        Me.Panel5 = New Panel()
        Me.TableLayoutPanel8 = New TableLayoutPanel()
        Me.Label10 = New Label()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Check_ShifrUser1 = New CheckBox()
        Me.Label13 = New Label()
        Me.Text_ShifrXUser1 = New TextBox()
        Me.Text_ShifrYUser1 = New TextBox()
        Me.Check_NomerListaUser1 = New CheckBox()
        Me.Label14 = New Label()
        Me.Text_NomerListaXUser1 = New TextBox()
        Me.Text_NomerListaYUser1 = New TextBox()
        Me.Check_VsegoListovUser1 = New CheckBox()
        Me.Label15 = New Label()
        Me.Text_VsegoListovXUser1 = New TextBox()
        Me.Text_VsegoListovYUser1 = New TextBox()
        Me.Check_NaimenovanieUser1 = New CheckBox()
        Me.Label16 = New Label()
        Me.Text_NaimenovanieXUser1 = New TextBox()
        Me.Text_NaimenovanieYUser1 = New TextBox()
        Me.Check_NomerStraniciUser1 = New CheckBox()
        Me.Label17 = New Label()
        Me.Text_NomerStraniciXUser1 = New TextBox()
        Me.Text_NomerStraniciYUser1 = New TextBox()
        Me.Check_ReviziaUser1 = New CheckBox()
        Me.Label18 = New Label()
        Me.Text_ReviziaXUser1 = New TextBox()
        Me.Text_ReviziaYUser1 = New TextBox()
        Me.GroupBox2 = New GroupBox()
        Me.Panel6 = New Panel()
        Me.TableLayoutPanel9 = New TableLayoutPanel()
        Me.Label19 = New Label()
        Me.Label20 = New Label()
        Me.Label21 = New Label()
        Me.Check_ShifrUser2 = New CheckBox()
        Me.Label22 = New Label()
        Me.Text_ShifrXUser2 = New TextBox()
        Me.Text_ShifrYUser2 = New TextBox()
        Me.Check_NomerListaUser2 = New CheckBox()
        Me.Label23 = New Label()
        Me.Text_NomerListaXUser2 = New TextBox()
        Me.Text_NomerListaYUser2 = New TextBox()
        Me.Check_VsegoListovUser2 = New CheckBox()
        Me.Label24 = New Label()
        Me.Text_VsegoListovXUser2 = New TextBox()
        Me.Text_VsegoListovYUser2 = New TextBox()
        Me.Check_NaimenovanieUser2 = New CheckBox()
        Me.Label25 = New Label()
        Me.Text_NaimenovanieXUser2 = New TextBox()
        Me.Text_NaimenovanieYUser2 = New TextBox()
        Me.Check_NomerStraniciUser2 = New CheckBox()
        Me.Label26 = New Label()
        Me.Text_NomerStraniciXUser2 = New TextBox()
        Me.Text_NomerStraniciYUser2 = New TextBox()
        Me.Check_ReviziaUser2 = New CheckBox()
        Me.Label27 = New Label()
        Me.Text_ReviziaXUser2 = New TextBox()
        Me.Text_ReviziaYUser2 = New TextBox()
        Me.TableLayoutPanel6 = New TableLayoutPanel()
        Me.Button_Default = New Button()
        Me.Button_Save = New Button()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Frame_ParamShtamp.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Frame_ShtampTablica.SuspendLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame_Titul.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Frame_Forma3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Frame_Forma5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Frame_Forma6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.Frame_ParamShtamp, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Frame_ShtampTablica, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel5.Location = New Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel5.Size = New Size(921, 953)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Frame_ParamShtamp
        '
        Me.Frame_ParamShtamp.Controls.Add(Me.Panel1)
        Me.Frame_ParamShtamp.Location = New Point(3, 3)
        Me.Frame_ParamShtamp.Name = "Frame_ParamShtamp"
        Me.Frame_ParamShtamp.Size = New Size(582, 70)
        Me.Frame_ParamShtamp.TabIndex = 0
        Me.Frame_ParamShtamp.Text = "Frame_ParamShtamp"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New Point(3, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(573, 42)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Check_UchitivatCoordinatiForm, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomeraSozdaniTablicei, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_IacheikaSnizuVerh, 2, 0)
        Me.TableLayoutPanel1.Location = New Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.Size = New Size(564, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Check_UchitivatCoordinatiForm
        '
        Me.Check_UchitivatCoordinatiForm.Location = New Point(3, 3)
        Me.Check_UchitivatCoordinatiForm.Name = "Check_UchitivatCoordinatiForm"
        Me.Check_UchitivatCoordinatiForm.Size = New Size(198, 24)
        Me.Check_UchitivatCoordinatiForm.TabIndex = 0
        Me.Check_UchitivatCoordinatiForm.Text = "Check_UchitivatCoordinatiForm"
        '
        'Check_NomeraSozdaniTablicei
        '
        Me.Check_NomeraSozdaniTablicei.Location = New Point(207, 3)
        Me.Check_NomeraSozdaniTablicei.Name = "Check_NomeraSozdaniTablicei"
        Me.Check_NomeraSozdaniTablicei.Size = New Size(186, 24)
        Me.Check_NomeraSozdaniTablicei.TabIndex = 1
        Me.Check_NomeraSozdaniTablicei.Text = "Check_NomeraSozdaniTablicei"
        '
        'Check_IacheikaSnizuVerh
        '
        Me.Check_IacheikaSnizuVerh.Location = New Point(399, 3)
        Me.Check_IacheikaSnizuVerh.Name = "Check_IacheikaSnizuVerh"
        Me.Check_IacheikaSnizuVerh.Size = New Size(162, 24)
        Me.Check_IacheikaSnizuVerh.TabIndex = 2
        Me.Check_IacheikaSnizuVerh.Text = "Check_IacheikaSnizuVerh"
        '
        'Frame_ShtampTablica
        '
        Me.Frame_ShtampTablica.Controls.Add(Me.TXT_Galochki)
        Me.Frame_ShtampTablica.Controls.Add(Me.Picture_Verh)
        Me.Frame_ShtampTablica.Controls.Add(Me.Frame_Titul)
        Me.Frame_ShtampTablica.Controls.Add(Me.Frame_Forma3)
        Me.Frame_ShtampTablica.Controls.Add(Me.Frame_Forma5)
        Me.Frame_ShtampTablica.Controls.Add(Me.Frame_Forma6)
        Me.Frame_ShtampTablica.Controls.Add(Me.GroupBox1)
        Me.Frame_ShtampTablica.Controls.Add(Me.GroupBox2)
        Me.Frame_ShtampTablica.Location = New Point(3, 79)
        Me.Frame_ShtampTablica.Name = "Frame_ShtampTablica"
        Me.Frame_ShtampTablica.Size = New Size(915, 834)
        Me.Frame_ShtampTablica.TabIndex = 1
        Me.Frame_ShtampTablica.Text = "Frame_ShtampTablica"
        '
        'TXT_Galochki
        '
        Me.TXT_Galochki.Location = New Point(3, 19)
        Me.TXT_Galochki.Name = "TXT_Galochki"
        Me.TXT_Galochki.Size = New Size(80, 20)
        Me.TXT_Galochki.TabIndex = 0
        Me.TXT_Galochki.Text = "TXT_Galochki"
        '
        'Picture_Verh
        '
        Me.Picture_Verh.Location = New Point(459, 19)
        Me.Picture_Verh.Name = "Picture_Verh"
        Me.Picture_Verh.Size = New Size(100, 50)
        Me.Picture_Verh.TabIndex = 1
        '
        'Frame_Titul
        '
        Me.Frame_Titul.Controls.Add(Me.Panel7)
        Me.Frame_Titul.Location = New Point(3, 75)
        Me.Frame_Titul.Name = "Frame_Titul"
        Me.Frame_Titul.Size = New Size(354, 246)
        Me.Frame_Titul.TabIndex = 2
        Me.Frame_Titul.Text = "Frame_Titul"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel7.Location = New Point(3, 19)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Size(345, 218)
        Me.Panel7.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_ShifrTitul, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_ShifrXTitul, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_ShifrYTitul, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_NomerListaTitul, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NomerListaXTitul, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NomerListaYTitul, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_VsegoListovTitul, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_VsegoListovXTitul, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_VsegoListovYTitul, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_NaimenovanieTitul, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NaimenovanieXTitul, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NaimenovanieYTitul, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_NomerStraniciTitul, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NomerStraniciXTitul, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_NomerStraniciYTitul, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Check_ReviziaTitul, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_ReviziaXTitul, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Text_ReviziaYTitul, 3, 6)
        Me.TableLayoutPanel2.Location = New Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.Size = New Size(336, 206)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New Point(177, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(44, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.Location = New Point(227, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(44, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.Location = New Point(283, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(44, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Label3"
        '
        'Check_ShifrTitul
        '
        Me.Check_ShifrTitul.Location = New Point(3, 29)
        Me.Check_ShifrTitul.Name = "Check_ShifrTitul"
        Me.Check_ShifrTitul.Size = New Size(120, 24)
        Me.Check_ShifrTitul.TabIndex = 3
        Me.Check_ShifrTitul.Text = "Check_ShifrTitul"
        '
        'Label4
        '
        Me.Label4.Location = New Point(177, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(44, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Label4"
        '
        'Text_ShifrXTitul
        '
        Me.Text_ShifrXTitul.Location = New Point(227, 29)
        Me.Text_ShifrXTitul.Name = "Text_ShifrXTitul"
        Me.Text_ShifrXTitul.Size = New Size(50, 20)
        Me.Text_ShifrXTitul.TabIndex = 5
        '
        'Text_ShifrYTitul
        '
        Me.Text_ShifrYTitul.Location = New Point(283, 29)
        Me.Text_ShifrYTitul.Name = "Text_ShifrYTitul"
        Me.Text_ShifrYTitul.Size = New Size(50, 20)
        Me.Text_ShifrYTitul.TabIndex = 6
        '
        'Check_NomerListaTitul
        '
        Me.Check_NomerListaTitul.Location = New Point(3, 59)
        Me.Check_NomerListaTitul.Name = "Check_NomerListaTitul"
        Me.Check_NomerListaTitul.Size = New Size(150, 24)
        Me.Check_NomerListaTitul.TabIndex = 7
        Me.Check_NomerListaTitul.Text = "Check_NomerListaTitul"
        '
        'Label5
        '
        Me.Label5.Location = New Point(177, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(44, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Label5"
        '
        'Text_NomerListaXTitul
        '
        Me.Text_NomerListaXTitul.Location = New Point(227, 59)
        Me.Text_NomerListaXTitul.Name = "Text_NomerListaXTitul"
        Me.Text_NomerListaXTitul.Size = New Size(50, 20)
        Me.Text_NomerListaXTitul.TabIndex = 9
        '
        'Text_NomerListaYTitul
        '
        Me.Text_NomerListaYTitul.Location = New Point(283, 59)
        Me.Text_NomerListaYTitul.Name = "Text_NomerListaYTitul"
        Me.Text_NomerListaYTitul.Size = New Size(50, 20)
        Me.Text_NomerListaYTitul.TabIndex = 10
        '
        'Check_VsegoListovTitul
        '
        Me.Check_VsegoListovTitul.Location = New Point(3, 89)
        Me.Check_VsegoListovTitul.Name = "Check_VsegoListovTitul"
        Me.Check_VsegoListovTitul.Size = New Size(156, 24)
        Me.Check_VsegoListovTitul.TabIndex = 11
        Me.Check_VsegoListovTitul.Text = "Check_VsegoListovTitul"
        '
        'Label6
        '
        Me.Label6.Location = New Point(177, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Size(44, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Label6"
        '
        'Text_VsegoListovXTitul
        '
        Me.Text_VsegoListovXTitul.Location = New Point(227, 89)
        Me.Text_VsegoListovXTitul.Name = "Text_VsegoListovXTitul"
        Me.Text_VsegoListovXTitul.Size = New Size(50, 20)
        Me.Text_VsegoListovXTitul.TabIndex = 13
        '
        'Text_VsegoListovYTitul
        '
        Me.Text_VsegoListovYTitul.Location = New Point(283, 89)
        Me.Text_VsegoListovYTitul.Name = "Text_VsegoListovYTitul"
        Me.Text_VsegoListovYTitul.Size = New Size(50, 20)
        Me.Text_VsegoListovYTitul.TabIndex = 14
        '
        'Check_NaimenovanieTitul
        '
        Me.Check_NaimenovanieTitul.Location = New Point(3, 119)
        Me.Check_NaimenovanieTitul.Name = "Check_NaimenovanieTitul"
        Me.Check_NaimenovanieTitul.Size = New Size(162, 24)
        Me.Check_NaimenovanieTitul.TabIndex = 15
        Me.Check_NaimenovanieTitul.Text = "Check_NaimenovanieTitul"
        '
        'Label7
        '
        Me.Label7.Location = New Point(177, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Size(44, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Label7"
        '
        'Text_NaimenovanieXTitul
        '
        Me.Text_NaimenovanieXTitul.Location = New Point(227, 119)
        Me.Text_NaimenovanieXTitul.Name = "Text_NaimenovanieXTitul"
        Me.Text_NaimenovanieXTitul.Size = New Size(50, 20)
        Me.Text_NaimenovanieXTitul.TabIndex = 17
        '
        'Text_NaimenovanieYTitul
        '
        Me.Text_NaimenovanieYTitul.Location = New Point(283, 119)
        Me.Text_NaimenovanieYTitul.Name = "Text_NaimenovanieYTitul"
        Me.Text_NaimenovanieYTitul.Size = New Size(50, 20)
        Me.Text_NaimenovanieYTitul.TabIndex = 18
        '
        'Check_NomerStraniciTitul
        '
        Me.Check_NomerStraniciTitul.Location = New Point(3, 149)
        Me.Check_NomerStraniciTitul.Name = "Check_NomerStraniciTitul"
        Me.Check_NomerStraniciTitul.Size = New Size(168, 24)
        Me.Check_NomerStraniciTitul.TabIndex = 19
        Me.Check_NomerStraniciTitul.Text = "Check_NomerStraniciTitul"
        '
        'Label8
        '
        Me.Label8.Location = New Point(177, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Size(44, 20)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Label8"
        '
        'Text_NomerStraniciXTitul
        '
        Me.Text_NomerStraniciXTitul.Location = New Point(227, 149)
        Me.Text_NomerStraniciXTitul.Name = "Text_NomerStraniciXTitul"
        Me.Text_NomerStraniciXTitul.Size = New Size(50, 20)
        Me.Text_NomerStraniciXTitul.TabIndex = 21
        '
        'Text_NomerStraniciYTitul
        '
        Me.Text_NomerStraniciYTitul.Location = New Point(283, 149)
        Me.Text_NomerStraniciYTitul.Name = "Text_NomerStraniciYTitul"
        Me.Text_NomerStraniciYTitul.Size = New Size(50, 20)
        Me.Text_NomerStraniciYTitul.TabIndex = 22
        '
        'Check_ReviziaTitul
        '
        Me.Check_ReviziaTitul.Location = New Point(3, 179)
        Me.Check_ReviziaTitul.Name = "Check_ReviziaTitul"
        Me.Check_ReviziaTitul.Size = New Size(132, 24)
        Me.Check_ReviziaTitul.TabIndex = 23
        Me.Check_ReviziaTitul.Text = "Check_ReviziaTitul"
        '
        'Label9
        '
        Me.Label9.Location = New Point(177, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New Size(44, 20)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Label9"
        '
        'Text_ReviziaXTitul
        '
        Me.Text_ReviziaXTitul.Location = New Point(227, 179)
        Me.Text_ReviziaXTitul.Name = "Text_ReviziaXTitul"
        Me.Text_ReviziaXTitul.Size = New Size(50, 20)
        Me.Text_ReviziaXTitul.TabIndex = 25
        '
        'Text_ReviziaYTitul
        '
        Me.Text_ReviziaYTitul.Location = New Point(283, 179)
        Me.Text_ReviziaYTitul.Name = "Text_ReviziaYTitul"
        Me.Text_ReviziaYTitul.Size = New Size(50, 20)
        Me.Text_ReviziaYTitul.TabIndex = 26
        '
        'Frame_Forma3
        '
        Me.Frame_Forma3.Controls.Add(Me.Panel2)
        Me.Frame_Forma3.Location = New Point(459, 75)
        Me.Frame_Forma3.Name = "Frame_Forma3"
        Me.Frame_Forma3.Size = New Size(450, 246)
        Me.Frame_Forma3.TabIndex = 3
        Me.Frame_Forma3.Text = "Frame_Forma3"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel2.Location = New Point(3, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(441, 218)
        Me.Panel2.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_Forma3, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_X3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_Y3, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_ShifrForm3, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_ShifrForm3, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ShifrXForm3, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ShifrYForm3, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_NomerListaForm3, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_NomerListForm3, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NomerListaXForm3, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NomerListaYForm3, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_VsegoListovForm3, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_VsegoListovForm3, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_VsegoListovXForm3, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_VsegoListovYForm3, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_NaimenovanieForm3, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_NaimenovanieForm3, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NaimenovanieXForm3, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NaimenovanieYForm3, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_NomerStraniciForm3, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_NomerStraniciForm3, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NomerStraniciXForm3, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_NomerStraniciYForm3, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_ReviziaForm3, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_ReviziaForm3, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ReviziaXForm3, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ReviziaYForm3, 3, 6)
        Me.TableLayoutPanel3.Location = New Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.Size = New Size(432, 206)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TXT_Forma3
        '
        Me.TXT_Forma3.Location = New Point(177, 3)
        Me.TXT_Forma3.Name = "TXT_Forma3"
        Me.TXT_Forma3.Size = New Size(68, 20)
        Me.TXT_Forma3.TabIndex = 0
        Me.TXT_Forma3.Text = "TXT_Forma3"
        '
        'TXT_X3
        '
        Me.TXT_X3.Location = New Point(323, 3)
        Me.TXT_X3.Name = "TXT_X3"
        Me.TXT_X3.Size = New Size(44, 20)
        Me.TXT_X3.TabIndex = 1
        Me.TXT_X3.Text = "TXT_X3"
        '
        'TXT_Y3
        '
        Me.TXT_Y3.Location = New Point(379, 3)
        Me.TXT_Y3.Name = "TXT_Y3"
        Me.TXT_Y3.Size = New Size(44, 20)
        Me.TXT_Y3.TabIndex = 2
        Me.TXT_Y3.Text = "TXT_Y3"
        '
        'Check_ShifrForm3
        '
        Me.Check_ShifrForm3.Location = New Point(3, 29)
        Me.Check_ShifrForm3.Name = "Check_ShifrForm3"
        Me.Check_ShifrForm3.Size = New Size(120, 24)
        Me.Check_ShifrForm3.TabIndex = 3
        Me.Check_ShifrForm3.Text = "Check_ShifrForm3"
        '
        'TXT_ShifrForm3
        '
        Me.TXT_ShifrForm3.Location = New Point(177, 29)
        Me.TXT_ShifrForm3.Name = "TXT_ShifrForm3"
        Me.TXT_ShifrForm3.Size = New Size(92, 20)
        Me.TXT_ShifrForm3.TabIndex = 4
        Me.TXT_ShifrForm3.Text = "TXT_ShifrForm3"
        '
        'Text_ShifrXForm3
        '
        Me.Text_ShifrXForm3.Location = New Point(323, 29)
        Me.Text_ShifrXForm3.Name = "Text_ShifrXForm3"
        Me.Text_ShifrXForm3.Size = New Size(50, 20)
        Me.Text_ShifrXForm3.TabIndex = 5
        '
        'Text_ShifrYForm3
        '
        Me.Text_ShifrYForm3.Location = New Point(379, 29)
        Me.Text_ShifrYForm3.Name = "Text_ShifrYForm3"
        Me.Text_ShifrYForm3.Size = New Size(50, 20)
        Me.Text_ShifrYForm3.TabIndex = 6
        '
        'Check_NomerListaForm3
        '
        Me.Check_NomerListaForm3.Location = New Point(3, 59)
        Me.Check_NomerListaForm3.Name = "Check_NomerListaForm3"
        Me.Check_NomerListaForm3.Size = New Size(150, 24)
        Me.Check_NomerListaForm3.TabIndex = 7
        Me.Check_NomerListaForm3.Text = "Check_NomerListaForm3"
        '
        'TXT_NomerListForm3
        '
        Me.TXT_NomerListForm3.Location = New Point(177, 59)
        Me.TXT_NomerListForm3.Name = "TXT_NomerListForm3"
        Me.TXT_NomerListForm3.Size = New Size(116, 20)
        Me.TXT_NomerListForm3.TabIndex = 8
        Me.TXT_NomerListForm3.Text = "TXT_NomerListForm3"
        '
        'Text_NomerListaXForm3
        '
        Me.Text_NomerListaXForm3.Location = New Point(323, 59)
        Me.Text_NomerListaXForm3.Name = "Text_NomerListaXForm3"
        Me.Text_NomerListaXForm3.Size = New Size(50, 20)
        Me.Text_NomerListaXForm3.TabIndex = 9
        '
        'Text_NomerListaYForm3
        '
        Me.Text_NomerListaYForm3.Location = New Point(379, 59)
        Me.Text_NomerListaYForm3.Name = "Text_NomerListaYForm3"
        Me.Text_NomerListaYForm3.Size = New Size(50, 20)
        Me.Text_NomerListaYForm3.TabIndex = 10
        '
        'Check_VsegoListovForm3
        '
        Me.Check_VsegoListovForm3.Location = New Point(3, 89)
        Me.Check_VsegoListovForm3.Name = "Check_VsegoListovForm3"
        Me.Check_VsegoListovForm3.Size = New Size(156, 24)
        Me.Check_VsegoListovForm3.TabIndex = 11
        Me.Check_VsegoListovForm3.Text = "Check_VsegoListovForm3"
        '
        'TXT_VsegoListovForm3
        '
        Me.TXT_VsegoListovForm3.Location = New Point(177, 89)
        Me.TXT_VsegoListovForm3.Name = "TXT_VsegoListovForm3"
        Me.TXT_VsegoListovForm3.Size = New Size(128, 20)
        Me.TXT_VsegoListovForm3.TabIndex = 12
        Me.TXT_VsegoListovForm3.Text = "TXT_VsegoListovForm3"
        '
        'Text_VsegoListovXForm3
        '
        Me.Text_VsegoListovXForm3.Location = New Point(323, 89)
        Me.Text_VsegoListovXForm3.Name = "Text_VsegoListovXForm3"
        Me.Text_VsegoListovXForm3.Size = New Size(50, 20)
        Me.Text_VsegoListovXForm3.TabIndex = 13
        '
        'Text_VsegoListovYForm3
        '
        Me.Text_VsegoListovYForm3.Location = New Point(379, 89)
        Me.Text_VsegoListovYForm3.Name = "Text_VsegoListovYForm3"
        Me.Text_VsegoListovYForm3.Size = New Size(50, 20)
        Me.Text_VsegoListovYForm3.TabIndex = 14
        '
        'Check_NaimenovanieForm3
        '
        Me.Check_NaimenovanieForm3.Location = New Point(3, 119)
        Me.Check_NaimenovanieForm3.Name = "Check_NaimenovanieForm3"
        Me.Check_NaimenovanieForm3.Size = New Size(162, 24)
        Me.Check_NaimenovanieForm3.TabIndex = 15
        Me.Check_NaimenovanieForm3.Text = "Check_NaimenovanieForm3"
        '
        'TXT_NaimenovanieForm3
        '
        Me.TXT_NaimenovanieForm3.Location = New Point(177, 119)
        Me.TXT_NaimenovanieForm3.Name = "TXT_NaimenovanieForm3"
        Me.TXT_NaimenovanieForm3.Size = New Size(134, 20)
        Me.TXT_NaimenovanieForm3.TabIndex = 16
        Me.TXT_NaimenovanieForm3.Text = "TXT_NaimenovanieForm3"
        '
        'Text_NaimenovanieXForm3
        '
        Me.Text_NaimenovanieXForm3.Location = New Point(323, 119)
        Me.Text_NaimenovanieXForm3.Name = "Text_NaimenovanieXForm3"
        Me.Text_NaimenovanieXForm3.Size = New Size(50, 20)
        Me.Text_NaimenovanieXForm3.TabIndex = 17
        '
        'Text_NaimenovanieYForm3
        '
        Me.Text_NaimenovanieYForm3.Location = New Point(379, 119)
        Me.Text_NaimenovanieYForm3.Name = "Text_NaimenovanieYForm3"
        Me.Text_NaimenovanieYForm3.Size = New Size(50, 20)
        Me.Text_NaimenovanieYForm3.TabIndex = 18
        '
        'Check_NomerStraniciForm3
        '
        Me.Check_NomerStraniciForm3.Location = New Point(3, 149)
        Me.Check_NomerStraniciForm3.Name = "Check_NomerStraniciForm3"
        Me.Check_NomerStraniciForm3.Size = New Size(168, 24)
        Me.Check_NomerStraniciForm3.TabIndex = 19
        Me.Check_NomerStraniciForm3.Text = "Check_NomerStraniciForm3"
        '
        'TXT_NomerStraniciForm3
        '
        Me.TXT_NomerStraniciForm3.Location = New Point(177, 149)
        Me.TXT_NomerStraniciForm3.Name = "TXT_NomerStraniciForm3"
        Me.TXT_NomerStraniciForm3.Size = New Size(140, 20)
        Me.TXT_NomerStraniciForm3.TabIndex = 20
        Me.TXT_NomerStraniciForm3.Text = "TXT_NomerStraniciForm3"
        '
        'Text_NomerStraniciXForm3
        '
        Me.Text_NomerStraniciXForm3.Location = New Point(323, 149)
        Me.Text_NomerStraniciXForm3.Name = "Text_NomerStraniciXForm3"
        Me.Text_NomerStraniciXForm3.Size = New Size(50, 20)
        Me.Text_NomerStraniciXForm3.TabIndex = 21
        '
        'Text_NomerStraniciYForm3
        '
        Me.Text_NomerStraniciYForm3.Location = New Point(379, 149)
        Me.Text_NomerStraniciYForm3.Name = "Text_NomerStraniciYForm3"
        Me.Text_NomerStraniciYForm3.Size = New Size(50, 20)
        Me.Text_NomerStraniciYForm3.TabIndex = 22
        '
        'Check_ReviziaForm3
        '
        Me.Check_ReviziaForm3.Location = New Point(3, 179)
        Me.Check_ReviziaForm3.Name = "Check_ReviziaForm3"
        Me.Check_ReviziaForm3.Size = New Size(132, 24)
        Me.Check_ReviziaForm3.TabIndex = 23
        Me.Check_ReviziaForm3.Text = "Check_ReviziaForm3"
        '
        'TXT_ReviziaForm3
        '
        Me.TXT_ReviziaForm3.Location = New Point(177, 179)
        Me.TXT_ReviziaForm3.Name = "TXT_ReviziaForm3"
        Me.TXT_ReviziaForm3.Size = New Size(104, 20)
        Me.TXT_ReviziaForm3.TabIndex = 24
        Me.TXT_ReviziaForm3.Text = "TXT_ReviziaForm3"
        '
        'Text_ReviziaXForm3
        '
        Me.Text_ReviziaXForm3.Location = New Point(323, 179)
        Me.Text_ReviziaXForm3.Name = "Text_ReviziaXForm3"
        Me.Text_ReviziaXForm3.Size = New Size(50, 20)
        Me.Text_ReviziaXForm3.TabIndex = 25
        '
        'Text_ReviziaYForm3
        '
        Me.Text_ReviziaYForm3.Location = New Point(379, 179)
        Me.Text_ReviziaYForm3.Name = "Text_ReviziaYForm3"
        Me.Text_ReviziaYForm3.Size = New Size(50, 20)
        Me.Text_ReviziaYForm3.TabIndex = 26
        '
        'Frame_Forma5
        '
        Me.Frame_Forma5.Controls.Add(Me.Panel3)
        Me.Frame_Forma5.Location = New Point(3, 327)
        Me.Frame_Forma5.Name = "Frame_Forma5"
        Me.Frame_Forma5.Size = New Size(450, 246)
        Me.Frame_Forma5.TabIndex = 4
        Me.Frame_Forma5.Text = "Frame_Forma5"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel3.Location = New Point(3, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(441, 218)
        Me.Panel3.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_Forma5, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_X5, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_Y5, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_ShifrForm5, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_ShifrForm5, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_ShifrXForm5, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_ShifrYForm5, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_NomerListaForm5, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_NomerListForm5, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NomerListaXForm5, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NomerListaYForm5, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_VsegoListovForm5, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_VsegoListovForm5, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_VsegoListovXForm5, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_VsegoListovYForm5, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_NaimenovanieForm5, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_NaimenovanieForm5, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NaimenovanieXForm5, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NaimenovanieYForm5, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_NomerStraniciForm5, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_NomerStraniciForm5, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NomerStraniciXForm5, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_NomerStraniciYForm5, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_ReviziaForm5, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_ReviziaForm5, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_ReviziaXForm5, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Text_ReviziaYForm5, 3, 6)
        Me.TableLayoutPanel4.Location = New Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.Size = New Size(432, 206)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'TXT_Forma5
        '
        Me.TXT_Forma5.Location = New Point(177, 3)
        Me.TXT_Forma5.Name = "TXT_Forma5"
        Me.TXT_Forma5.Size = New Size(68, 20)
        Me.TXT_Forma5.TabIndex = 0
        Me.TXT_Forma5.Text = "TXT_Forma5"
        '
        'TXT_X5
        '
        Me.TXT_X5.Location = New Point(323, 3)
        Me.TXT_X5.Name = "TXT_X5"
        Me.TXT_X5.Size = New Size(44, 20)
        Me.TXT_X5.TabIndex = 1
        Me.TXT_X5.Text = "TXT_X5"
        '
        'TXT_Y5
        '
        Me.TXT_Y5.Location = New Point(379, 3)
        Me.TXT_Y5.Name = "TXT_Y5"
        Me.TXT_Y5.Size = New Size(44, 20)
        Me.TXT_Y5.TabIndex = 2
        Me.TXT_Y5.Text = "TXT_Y5"
        '
        'Check_ShifrForm5
        '
        Me.Check_ShifrForm5.Location = New Point(3, 29)
        Me.Check_ShifrForm5.Name = "Check_ShifrForm5"
        Me.Check_ShifrForm5.Size = New Size(120, 24)
        Me.Check_ShifrForm5.TabIndex = 3
        Me.Check_ShifrForm5.Text = "Check_ShifrForm5"
        '
        'TXT_ShifrForm5
        '
        Me.TXT_ShifrForm5.Location = New Point(177, 29)
        Me.TXT_ShifrForm5.Name = "TXT_ShifrForm5"
        Me.TXT_ShifrForm5.Size = New Size(92, 20)
        Me.TXT_ShifrForm5.TabIndex = 4
        Me.TXT_ShifrForm5.Text = "TXT_ShifrForm5"
        '
        'Text_ShifrXForm5
        '
        Me.Text_ShifrXForm5.Location = New Point(323, 29)
        Me.Text_ShifrXForm5.Name = "Text_ShifrXForm5"
        Me.Text_ShifrXForm5.Size = New Size(50, 20)
        Me.Text_ShifrXForm5.TabIndex = 5
        '
        'Text_ShifrYForm5
        '
        Me.Text_ShifrYForm5.Location = New Point(379, 29)
        Me.Text_ShifrYForm5.Name = "Text_ShifrYForm5"
        Me.Text_ShifrYForm5.Size = New Size(50, 20)
        Me.Text_ShifrYForm5.TabIndex = 6
        '
        'Check_NomerListaForm5
        '
        Me.Check_NomerListaForm5.Location = New Point(3, 59)
        Me.Check_NomerListaForm5.Name = "Check_NomerListaForm5"
        Me.Check_NomerListaForm5.Size = New Size(150, 24)
        Me.Check_NomerListaForm5.TabIndex = 7
        Me.Check_NomerListaForm5.Text = "Check_NomerListaForm5"
        '
        'TXT_NomerListForm5
        '
        Me.TXT_NomerListForm5.Location = New Point(177, 59)
        Me.TXT_NomerListForm5.Name = "TXT_NomerListForm5"
        Me.TXT_NomerListForm5.Size = New Size(116, 20)
        Me.TXT_NomerListForm5.TabIndex = 8
        Me.TXT_NomerListForm5.Text = "TXT_NomerListForm5"
        '
        'Text_NomerListaXForm5
        '
        Me.Text_NomerListaXForm5.Location = New Point(323, 59)
        Me.Text_NomerListaXForm5.Name = "Text_NomerListaXForm5"
        Me.Text_NomerListaXForm5.Size = New Size(50, 20)
        Me.Text_NomerListaXForm5.TabIndex = 9
        '
        'Text_NomerListaYForm5
        '
        Me.Text_NomerListaYForm5.Location = New Point(379, 59)
        Me.Text_NomerListaYForm5.Name = "Text_NomerListaYForm5"
        Me.Text_NomerListaYForm5.Size = New Size(50, 20)
        Me.Text_NomerListaYForm5.TabIndex = 10
        '
        'Check_VsegoListovForm5
        '
        Me.Check_VsegoListovForm5.Location = New Point(3, 89)
        Me.Check_VsegoListovForm5.Name = "Check_VsegoListovForm5"
        Me.Check_VsegoListovForm5.Size = New Size(156, 24)
        Me.Check_VsegoListovForm5.TabIndex = 11
        Me.Check_VsegoListovForm5.Text = "Check_VsegoListovForm5"
        '
        'TXT_VsegoListovForm5
        '
        Me.TXT_VsegoListovForm5.Location = New Point(177, 89)
        Me.TXT_VsegoListovForm5.Name = "TXT_VsegoListovForm5"
        Me.TXT_VsegoListovForm5.Size = New Size(128, 20)
        Me.TXT_VsegoListovForm5.TabIndex = 12
        Me.TXT_VsegoListovForm5.Text = "TXT_VsegoListovForm5"
        '
        'Text_VsegoListovXForm5
        '
        Me.Text_VsegoListovXForm5.Location = New Point(323, 89)
        Me.Text_VsegoListovXForm5.Name = "Text_VsegoListovXForm5"
        Me.Text_VsegoListovXForm5.Size = New Size(50, 20)
        Me.Text_VsegoListovXForm5.TabIndex = 13
        '
        'Text_VsegoListovYForm5
        '
        Me.Text_VsegoListovYForm5.Location = New Point(379, 89)
        Me.Text_VsegoListovYForm5.Name = "Text_VsegoListovYForm5"
        Me.Text_VsegoListovYForm5.Size = New Size(50, 20)
        Me.Text_VsegoListovYForm5.TabIndex = 14
        '
        'Check_NaimenovanieForm5
        '
        Me.Check_NaimenovanieForm5.Location = New Point(3, 119)
        Me.Check_NaimenovanieForm5.Name = "Check_NaimenovanieForm5"
        Me.Check_NaimenovanieForm5.Size = New Size(162, 24)
        Me.Check_NaimenovanieForm5.TabIndex = 15
        Me.Check_NaimenovanieForm5.Text = "Check_NaimenovanieForm5"
        '
        'TXT_NaimenovanieForm5
        '
        Me.TXT_NaimenovanieForm5.Location = New Point(177, 119)
        Me.TXT_NaimenovanieForm5.Name = "TXT_NaimenovanieForm5"
        Me.TXT_NaimenovanieForm5.Size = New Size(134, 20)
        Me.TXT_NaimenovanieForm5.TabIndex = 16
        Me.TXT_NaimenovanieForm5.Text = "TXT_NaimenovanieForm5"
        '
        'Text_NaimenovanieXForm5
        '
        Me.Text_NaimenovanieXForm5.Location = New Point(323, 119)
        Me.Text_NaimenovanieXForm5.Name = "Text_NaimenovanieXForm5"
        Me.Text_NaimenovanieXForm5.Size = New Size(50, 20)
        Me.Text_NaimenovanieXForm5.TabIndex = 17
        '
        'Text_NaimenovanieYForm5
        '
        Me.Text_NaimenovanieYForm5.Location = New Point(379, 119)
        Me.Text_NaimenovanieYForm5.Name = "Text_NaimenovanieYForm5"
        Me.Text_NaimenovanieYForm5.Size = New Size(50, 20)
        Me.Text_NaimenovanieYForm5.TabIndex = 18
        '
        'Check_NomerStraniciForm5
        '
        Me.Check_NomerStraniciForm5.Location = New Point(3, 149)
        Me.Check_NomerStraniciForm5.Name = "Check_NomerStraniciForm5"
        Me.Check_NomerStraniciForm5.Size = New Size(168, 24)
        Me.Check_NomerStraniciForm5.TabIndex = 19
        Me.Check_NomerStraniciForm5.Text = "Check_NomerStraniciForm5"
        '
        'TXT_NomerStraniciForm5
        '
        Me.TXT_NomerStraniciForm5.Location = New Point(177, 149)
        Me.TXT_NomerStraniciForm5.Name = "TXT_NomerStraniciForm5"
        Me.TXT_NomerStraniciForm5.Size = New Size(140, 20)
        Me.TXT_NomerStraniciForm5.TabIndex = 20
        Me.TXT_NomerStraniciForm5.Text = "TXT_NomerStraniciForm5"
        '
        'Text_NomerStraniciXForm5
        '
        Me.Text_NomerStraniciXForm5.Location = New Point(323, 149)
        Me.Text_NomerStraniciXForm5.Name = "Text_NomerStraniciXForm5"
        Me.Text_NomerStraniciXForm5.Size = New Size(50, 20)
        Me.Text_NomerStraniciXForm5.TabIndex = 21
        '
        'Text_NomerStraniciYForm5
        '
        Me.Text_NomerStraniciYForm5.Location = New Point(379, 149)
        Me.Text_NomerStraniciYForm5.Name = "Text_NomerStraniciYForm5"
        Me.Text_NomerStraniciYForm5.Size = New Size(50, 20)
        Me.Text_NomerStraniciYForm5.TabIndex = 22
        '
        'Check_ReviziaForm5
        '
        Me.Check_ReviziaForm5.Location = New Point(3, 179)
        Me.Check_ReviziaForm5.Name = "Check_ReviziaForm5"
        Me.Check_ReviziaForm5.Size = New Size(132, 24)
        Me.Check_ReviziaForm5.TabIndex = 23
        Me.Check_ReviziaForm5.Text = "Check_ReviziaForm5"
        '
        'TXT_ReviziaForm5
        '
        Me.TXT_ReviziaForm5.Location = New Point(177, 179)
        Me.TXT_ReviziaForm5.Name = "TXT_ReviziaForm5"
        Me.TXT_ReviziaForm5.Size = New Size(104, 20)
        Me.TXT_ReviziaForm5.TabIndex = 24
        Me.TXT_ReviziaForm5.Text = "TXT_ReviziaForm5"
        '
        'Text_ReviziaXForm5
        '
        Me.Text_ReviziaXForm5.Location = New Point(323, 179)
        Me.Text_ReviziaXForm5.Name = "Text_ReviziaXForm5"
        Me.Text_ReviziaXForm5.Size = New Size(50, 20)
        Me.Text_ReviziaXForm5.TabIndex = 25
        '
        'Text_ReviziaYForm5
        '
        Me.Text_ReviziaYForm5.Location = New Point(379, 179)
        Me.Text_ReviziaYForm5.Name = "Text_ReviziaYForm5"
        Me.Text_ReviziaYForm5.Size = New Size(50, 20)
        Me.Text_ReviziaYForm5.TabIndex = 26
        '
        'Frame_Forma6
        '
        Me.Frame_Forma6.Controls.Add(Me.Panel4)
        Me.Frame_Forma6.Location = New Point(459, 327)
        Me.Frame_Forma6.Name = "Frame_Forma6"
        Me.Frame_Forma6.Size = New Size(450, 246)
        Me.Frame_Forma6.TabIndex = 5
        Me.Frame_Forma6.Text = "Frame_Forma6"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel4.Location = New Point(3, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Size(441, 218)
        Me.Panel4.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_Forma6, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_X6, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_Y6, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_ShifrForm6, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_ShifrForm6, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_ShifrXForm6, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_ShifrYForm6, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_NomerListaForm6, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_NomerListForm6, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NomerListaXForm6, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NomerListaYForm6, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_VsegoListovForm6, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_VsegoListovForm6, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_VsegoListovXForm6, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_VsegoListovYForm6, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_NaimenovanieForm6, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_NaimenovanieForm6, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NaimenovanieXForm6, 2, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NaimenovanieYForm6, 3, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_NomerStraniciForm6, 0, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_NomerStraniciForm6, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NomerStraniciXForm6, 2, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_NomerStraniciYForm6, 3, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Check_ReviziaForm6, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_ReviziaForm6, 1, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_ReviziaXForm6, 2, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.Text_ReviziaYForm6, 3, 6)
        Me.TableLayoutPanel7.Location = New Point(3, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 7
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.Size = New Size(432, 206)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'TXT_Forma6
        '
        Me.TXT_Forma6.Location = New Point(177, 3)
        Me.TXT_Forma6.Name = "TXT_Forma6"
        Me.TXT_Forma6.Size = New Size(68, 20)
        Me.TXT_Forma6.TabIndex = 0
        Me.TXT_Forma6.Text = "TXT_Forma6"
        '
        'TXT_X6
        '
        Me.TXT_X6.Location = New Point(323, 3)
        Me.TXT_X6.Name = "TXT_X6"
        Me.TXT_X6.Size = New Size(44, 20)
        Me.TXT_X6.TabIndex = 1
        Me.TXT_X6.Text = "TXT_X6"
        '
        'TXT_Y6
        '
        Me.TXT_Y6.Location = New Point(379, 3)
        Me.TXT_Y6.Name = "TXT_Y6"
        Me.TXT_Y6.Size = New Size(44, 20)
        Me.TXT_Y6.TabIndex = 2
        Me.TXT_Y6.Text = "TXT_Y6"
        '
        'Check_ShifrForm6
        '
        Me.Check_ShifrForm6.Location = New Point(3, 29)
        Me.Check_ShifrForm6.Name = "Check_ShifrForm6"
        Me.Check_ShifrForm6.Size = New Size(120, 24)
        Me.Check_ShifrForm6.TabIndex = 3
        Me.Check_ShifrForm6.Text = "Check_ShifrForm6"
        '
        'TXT_ShifrForm6
        '
        Me.TXT_ShifrForm6.Location = New Point(177, 29)
        Me.TXT_ShifrForm6.Name = "TXT_ShifrForm6"
        Me.TXT_ShifrForm6.Size = New Size(92, 20)
        Me.TXT_ShifrForm6.TabIndex = 4
        Me.TXT_ShifrForm6.Text = "TXT_ShifrForm6"
        '
        'Text_ShifrXForm6
        '
        Me.Text_ShifrXForm6.Location = New Point(323, 29)
        Me.Text_ShifrXForm6.Name = "Text_ShifrXForm6"
        Me.Text_ShifrXForm6.Size = New Size(50, 20)
        Me.Text_ShifrXForm6.TabIndex = 5
        '
        'Text_ShifrYForm6
        '
        Me.Text_ShifrYForm6.Location = New Point(379, 29)
        Me.Text_ShifrYForm6.Name = "Text_ShifrYForm6"
        Me.Text_ShifrYForm6.Size = New Size(50, 20)
        Me.Text_ShifrYForm6.TabIndex = 6
        '
        'Check_NomerListaForm6
        '
        Me.Check_NomerListaForm6.Location = New Point(3, 59)
        Me.Check_NomerListaForm6.Name = "Check_NomerListaForm6"
        Me.Check_NomerListaForm6.Size = New Size(150, 24)
        Me.Check_NomerListaForm6.TabIndex = 7
        Me.Check_NomerListaForm6.Text = "Check_NomerListaForm6"
        '
        'TXT_NomerListForm6
        '
        Me.TXT_NomerListForm6.Location = New Point(177, 59)
        Me.TXT_NomerListForm6.Name = "TXT_NomerListForm6"
        Me.TXT_NomerListForm6.Size = New Size(116, 20)
        Me.TXT_NomerListForm6.TabIndex = 8
        Me.TXT_NomerListForm6.Text = "TXT_NomerListForm6"
        '
        'Text_NomerListaXForm6
        '
        Me.Text_NomerListaXForm6.Location = New Point(323, 59)
        Me.Text_NomerListaXForm6.Name = "Text_NomerListaXForm6"
        Me.Text_NomerListaXForm6.Size = New Size(50, 20)
        Me.Text_NomerListaXForm6.TabIndex = 9
        '
        'Text_NomerListaYForm6
        '
        Me.Text_NomerListaYForm6.Location = New Point(379, 59)
        Me.Text_NomerListaYForm6.Name = "Text_NomerListaYForm6"
        Me.Text_NomerListaYForm6.Size = New Size(50, 20)
        Me.Text_NomerListaYForm6.TabIndex = 10
        '
        'Check_VsegoListovForm6
        '
        Me.Check_VsegoListovForm6.Location = New Point(3, 89)
        Me.Check_VsegoListovForm6.Name = "Check_VsegoListovForm6"
        Me.Check_VsegoListovForm6.Size = New Size(156, 24)
        Me.Check_VsegoListovForm6.TabIndex = 11
        Me.Check_VsegoListovForm6.Text = "Check_VsegoListovForm6"
        '
        'TXT_VsegoListovForm6
        '
        Me.TXT_VsegoListovForm6.Location = New Point(177, 89)
        Me.TXT_VsegoListovForm6.Name = "TXT_VsegoListovForm6"
        Me.TXT_VsegoListovForm6.Size = New Size(128, 20)
        Me.TXT_VsegoListovForm6.TabIndex = 12
        Me.TXT_VsegoListovForm6.Text = "TXT_VsegoListovForm6"
        '
        'Text_VsegoListovXForm6
        '
        Me.Text_VsegoListovXForm6.Location = New Point(323, 89)
        Me.Text_VsegoListovXForm6.Name = "Text_VsegoListovXForm6"
        Me.Text_VsegoListovXForm6.Size = New Size(50, 20)
        Me.Text_VsegoListovXForm6.TabIndex = 13
        '
        'Text_VsegoListovYForm6
        '
        Me.Text_VsegoListovYForm6.Location = New Point(379, 89)
        Me.Text_VsegoListovYForm6.Name = "Text_VsegoListovYForm6"
        Me.Text_VsegoListovYForm6.Size = New Size(50, 20)
        Me.Text_VsegoListovYForm6.TabIndex = 14
        '
        'Check_NaimenovanieForm6
        '
        Me.Check_NaimenovanieForm6.Location = New Point(3, 119)
        Me.Check_NaimenovanieForm6.Name = "Check_NaimenovanieForm6"
        Me.Check_NaimenovanieForm6.Size = New Size(162, 24)
        Me.Check_NaimenovanieForm6.TabIndex = 15
        Me.Check_NaimenovanieForm6.Text = "Check_NaimenovanieForm6"
        '
        'TXT_NaimenovanieForm6
        '
        Me.TXT_NaimenovanieForm6.Location = New Point(177, 119)
        Me.TXT_NaimenovanieForm6.Name = "TXT_NaimenovanieForm6"
        Me.TXT_NaimenovanieForm6.Size = New Size(134, 20)
        Me.TXT_NaimenovanieForm6.TabIndex = 16
        Me.TXT_NaimenovanieForm6.Text = "TXT_NaimenovanieForm6"
        '
        'Text_NaimenovanieXForm6
        '
        Me.Text_NaimenovanieXForm6.Location = New Point(323, 119)
        Me.Text_NaimenovanieXForm6.Name = "Text_NaimenovanieXForm6"
        Me.Text_NaimenovanieXForm6.Size = New Size(50, 20)
        Me.Text_NaimenovanieXForm6.TabIndex = 17
        '
        'Text_NaimenovanieYForm6
        '
        Me.Text_NaimenovanieYForm6.Location = New Point(379, 119)
        Me.Text_NaimenovanieYForm6.Name = "Text_NaimenovanieYForm6"
        Me.Text_NaimenovanieYForm6.Size = New Size(50, 20)
        Me.Text_NaimenovanieYForm6.TabIndex = 18
        '
        'Check_NomerStraniciForm6
        '
        Me.Check_NomerStraniciForm6.Location = New Point(3, 149)
        Me.Check_NomerStraniciForm6.Name = "Check_NomerStraniciForm6"
        Me.Check_NomerStraniciForm6.Size = New Size(168, 24)
        Me.Check_NomerStraniciForm6.TabIndex = 19
        Me.Check_NomerStraniciForm6.Text = "Check_NomerStraniciForm6"
        '
        'TXT_NomerStraniciForm6
        '
        Me.TXT_NomerStraniciForm6.Location = New Point(177, 149)
        Me.TXT_NomerStraniciForm6.Name = "TXT_NomerStraniciForm6"
        Me.TXT_NomerStraniciForm6.Size = New Size(140, 20)
        Me.TXT_NomerStraniciForm6.TabIndex = 20
        Me.TXT_NomerStraniciForm6.Text = "TXT_NomerStraniciForm6"
        '
        'Text_NomerStraniciXForm6
        '
        Me.Text_NomerStraniciXForm6.Location = New Point(323, 149)
        Me.Text_NomerStraniciXForm6.Name = "Text_NomerStraniciXForm6"
        Me.Text_NomerStraniciXForm6.Size = New Size(50, 20)
        Me.Text_NomerStraniciXForm6.TabIndex = 21
        '
        'Text_NomerStraniciYForm6
        '
        Me.Text_NomerStraniciYForm6.Location = New Point(379, 149)
        Me.Text_NomerStraniciYForm6.Name = "Text_NomerStraniciYForm6"
        Me.Text_NomerStraniciYForm6.Size = New Size(50, 20)
        Me.Text_NomerStraniciYForm6.TabIndex = 22
        '
        'Check_ReviziaForm6
        '
        Me.Check_ReviziaForm6.Location = New Point(3, 179)
        Me.Check_ReviziaForm6.Name = "Check_ReviziaForm6"
        Me.Check_ReviziaForm6.Size = New Size(132, 24)
        Me.Check_ReviziaForm6.TabIndex = 23
        Me.Check_ReviziaForm6.Text = "Check_ReviziaForm6"
        '
        'TXT_ReviziaForm6
        '
        Me.TXT_ReviziaForm6.Location = New Point(177, 179)
        Me.TXT_ReviziaForm6.Name = "TXT_ReviziaForm6"
        Me.TXT_ReviziaForm6.Size = New Size(104, 20)
        Me.TXT_ReviziaForm6.TabIndex = 24
        Me.TXT_ReviziaForm6.Text = "TXT_ReviziaForm6"
        '
        'Text_ReviziaXForm6
        '
        Me.Text_ReviziaXForm6.Location = New Point(323, 179)
        Me.Text_ReviziaXForm6.Name = "Text_ReviziaXForm6"
        Me.Text_ReviziaXForm6.Size = New Size(50, 20)
        Me.Text_ReviziaXForm6.TabIndex = 25
        '
        'Text_ReviziaYForm6
        '
        Me.Text_ReviziaYForm6.Location = New Point(379, 179)
        Me.Text_ReviziaYForm6.Name = "Text_ReviziaYForm6"
        Me.Text_ReviziaYForm6.Size = New Size(50, 20)
        Me.Text_ReviziaYForm6.TabIndex = 26
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Location = New Point(3, 579)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(360, 246)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel5.Location = New Point(3, 19)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Size(351, 218)
        Me.Panel5.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 4
        Me.TableLayoutPanel8.AutoSize = True
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label11, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_ShifrUser1, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label13, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_ShifrXUser1, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_ShifrYUser1, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_NomerListaUser1, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NomerListaXUser1, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NomerListaYUser1, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_VsegoListovUser1, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label15, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_VsegoListovXUser1, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_VsegoListovYUser1, 3, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_NaimenovanieUser1, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label16, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NaimenovanieXUser1, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NaimenovanieYUser1, 3, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_NomerStraniciUser1, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label17, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NomerStraniciXUser1, 2, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_NomerStraniciYUser1, 3, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_ReviziaUser1, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label18, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_ReviziaXUser1, 2, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_ReviziaYUser1, 3, 6)
        Me.TableLayoutPanel8.Location = New Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 7
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.Size = New Size(342, 206)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Location = New Point(177, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New Size(50, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.Location = New Point(233, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New Size(50, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.Location = New Point(289, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New Size(50, 20)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Label12"
        '
        'Check_ShifrUser1
        '
        Me.Check_ShifrUser1.Location = New Point(3, 29)
        Me.Check_ShifrUser1.Name = "Check_ShifrUser1"
        Me.Check_ShifrUser1.Size = New Size(120, 24)
        Me.Check_ShifrUser1.TabIndex = 3
        Me.Check_ShifrUser1.Text = "Check_ShifrUser1"
        '
        'Label13
        '
        Me.Label13.Location = New Point(177, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New Size(50, 20)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Label13"
        '
        'Text_ShifrXUser1
        '
        Me.Text_ShifrXUser1.Location = New Point(233, 29)
        Me.Text_ShifrXUser1.Name = "Text_ShifrXUser1"
        Me.Text_ShifrXUser1.Size = New Size(50, 20)
        Me.Text_ShifrXUser1.TabIndex = 5
        '
        'Text_ShifrYUser1
        '
        Me.Text_ShifrYUser1.Location = New Point(289, 29)
        Me.Text_ShifrYUser1.Name = "Text_ShifrYUser1"
        Me.Text_ShifrYUser1.Size = New Size(50, 20)
        Me.Text_ShifrYUser1.TabIndex = 6
        '
        'Check_NomerListaUser1
        '
        Me.Check_NomerListaUser1.Location = New Point(3, 59)
        Me.Check_NomerListaUser1.Name = "Check_NomerListaUser1"
        Me.Check_NomerListaUser1.Size = New Size(150, 24)
        Me.Check_NomerListaUser1.TabIndex = 7
        Me.Check_NomerListaUser1.Text = "Check_NomerListaUser1"
        '
        'Label14
        '
        Me.Label14.Location = New Point(177, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New Size(50, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Label14"
        '
        'Text_NomerListaXUser1
        '
        Me.Text_NomerListaXUser1.Location = New Point(233, 59)
        Me.Text_NomerListaXUser1.Name = "Text_NomerListaXUser1"
        Me.Text_NomerListaXUser1.Size = New Size(50, 20)
        Me.Text_NomerListaXUser1.TabIndex = 9
        '
        'Text_NomerListaYUser1
        '
        Me.Text_NomerListaYUser1.Location = New Point(289, 59)
        Me.Text_NomerListaYUser1.Name = "Text_NomerListaYUser1"
        Me.Text_NomerListaYUser1.Size = New Size(50, 20)
        Me.Text_NomerListaYUser1.TabIndex = 10
        '
        'Check_VsegoListovUser1
        '
        Me.Check_VsegoListovUser1.Location = New Point(3, 89)
        Me.Check_VsegoListovUser1.Name = "Check_VsegoListovUser1"
        Me.Check_VsegoListovUser1.Size = New Size(156, 24)
        Me.Check_VsegoListovUser1.TabIndex = 11
        Me.Check_VsegoListovUser1.Text = "Check_VsegoListovUser1"
        '
        'Label15
        '
        Me.Label15.Location = New Point(177, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New Size(50, 20)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Label15"
        '
        'Text_VsegoListovXUser1
        '
        Me.Text_VsegoListovXUser1.Location = New Point(233, 89)
        Me.Text_VsegoListovXUser1.Name = "Text_VsegoListovXUser1"
        Me.Text_VsegoListovXUser1.Size = New Size(50, 20)
        Me.Text_VsegoListovXUser1.TabIndex = 13
        '
        'Text_VsegoListovYUser1
        '
        Me.Text_VsegoListovYUser1.Location = New Point(289, 89)
        Me.Text_VsegoListovYUser1.Name = "Text_VsegoListovYUser1"
        Me.Text_VsegoListovYUser1.Size = New Size(50, 20)
        Me.Text_VsegoListovYUser1.TabIndex = 14
        '
        'Check_NaimenovanieUser1
        '
        Me.Check_NaimenovanieUser1.Location = New Point(3, 119)
        Me.Check_NaimenovanieUser1.Name = "Check_NaimenovanieUser1"
        Me.Check_NaimenovanieUser1.Size = New Size(162, 24)
        Me.Check_NaimenovanieUser1.TabIndex = 15
        Me.Check_NaimenovanieUser1.Text = "Check_NaimenovanieUser1"
        '
        'Label16
        '
        Me.Label16.Location = New Point(177, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New Size(50, 20)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Label16"
        '
        'Text_NaimenovanieXUser1
        '
        Me.Text_NaimenovanieXUser1.Location = New Point(233, 119)
        Me.Text_NaimenovanieXUser1.Name = "Text_NaimenovanieXUser1"
        Me.Text_NaimenovanieXUser1.Size = New Size(50, 20)
        Me.Text_NaimenovanieXUser1.TabIndex = 17
        '
        'Text_NaimenovanieYUser1
        '
        Me.Text_NaimenovanieYUser1.Location = New Point(289, 119)
        Me.Text_NaimenovanieYUser1.Name = "Text_NaimenovanieYUser1"
        Me.Text_NaimenovanieYUser1.Size = New Size(50, 20)
        Me.Text_NaimenovanieYUser1.TabIndex = 18
        '
        'Check_NomerStraniciUser1
        '
        Me.Check_NomerStraniciUser1.Location = New Point(3, 149)
        Me.Check_NomerStraniciUser1.Name = "Check_NomerStraniciUser1"
        Me.Check_NomerStraniciUser1.Size = New Size(168, 24)
        Me.Check_NomerStraniciUser1.TabIndex = 19
        Me.Check_NomerStraniciUser1.Text = "Check_NomerStraniciUser1"
        '
        'Label17
        '
        Me.Label17.Location = New Point(177, 149)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New Size(50, 20)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Label17"
        '
        'Text_NomerStraniciXUser1
        '
        Me.Text_NomerStraniciXUser1.Location = New Point(233, 149)
        Me.Text_NomerStraniciXUser1.Name = "Text_NomerStraniciXUser1"
        Me.Text_NomerStraniciXUser1.Size = New Size(50, 20)
        Me.Text_NomerStraniciXUser1.TabIndex = 21
        '
        'Text_NomerStraniciYUser1
        '
        Me.Text_NomerStraniciYUser1.Location = New Point(289, 149)
        Me.Text_NomerStraniciYUser1.Name = "Text_NomerStraniciYUser1"
        Me.Text_NomerStraniciYUser1.Size = New Size(50, 20)
        Me.Text_NomerStraniciYUser1.TabIndex = 22
        '
        'Check_ReviziaUser1
        '
        Me.Check_ReviziaUser1.Location = New Point(3, 179)
        Me.Check_ReviziaUser1.Name = "Check_ReviziaUser1"
        Me.Check_ReviziaUser1.Size = New Size(132, 24)
        Me.Check_ReviziaUser1.TabIndex = 23
        Me.Check_ReviziaUser1.Text = "Check_ReviziaUser1"
        '
        'Label18
        '
        Me.Label18.Location = New Point(177, 179)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New Size(50, 20)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Label18"
        '
        'Text_ReviziaXUser1
        '
        Me.Text_ReviziaXUser1.Location = New Point(233, 179)
        Me.Text_ReviziaXUser1.Name = "Text_ReviziaXUser1"
        Me.Text_ReviziaXUser1.Size = New Size(50, 20)
        Me.Text_ReviziaXUser1.TabIndex = 25
        '
        'Text_ReviziaYUser1
        '
        Me.Text_ReviziaYUser1.Location = New Point(289, 179)
        Me.Text_ReviziaYUser1.Name = "Text_ReviziaYUser1"
        Me.Text_ReviziaYUser1.Size = New Size(50, 20)
        Me.Text_ReviziaYUser1.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Location = New Point(459, 579)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(360, 246)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel6.Location = New Point(3, 19)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Size(351, 218)
        Me.Panel6.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.AutoSize = True
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label20, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label21, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_ShifrUser2, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label22, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_ShifrXUser2, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_ShifrYUser2, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_NomerListaUser2, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label23, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NomerListaXUser2, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NomerListaYUser2, 3, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_VsegoListovUser2, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label24, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VsegoListovXUser2, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VsegoListovYUser2, 3, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_NaimenovanieUser2, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label25, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NaimenovanieXUser2, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NaimenovanieYUser2, 3, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_NomerStraniciUser2, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label26, 1, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NomerStraniciXUser2, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_NomerStraniciYUser2, 3, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_ReviziaUser2, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label27, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_ReviziaXUser2, 2, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_ReviziaYUser2, 3, 6)
        Me.TableLayoutPanel9.Location = New Point(3, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 7
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.Size = New Size(342, 206)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Location = New Point(177, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New Size(50, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.Location = New Point(233, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New Size(50, 20)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.Location = New Point(289, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New Size(50, 20)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Label21"
        '
        'Check_ShifrUser2
        '
        Me.Check_ShifrUser2.Location = New Point(3, 29)
        Me.Check_ShifrUser2.Name = "Check_ShifrUser2"
        Me.Check_ShifrUser2.Size = New Size(120, 24)
        Me.Check_ShifrUser2.TabIndex = 3
        Me.Check_ShifrUser2.Text = "Check_ShifrUser2"
        '
        'Label22
        '
        Me.Label22.Location = New Point(177, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New Size(50, 20)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Label22"
        '
        'Text_ShifrXUser2
        '
        Me.Text_ShifrXUser2.Location = New Point(233, 29)
        Me.Text_ShifrXUser2.Name = "Text_ShifrXUser2"
        Me.Text_ShifrXUser2.Size = New Size(50, 20)
        Me.Text_ShifrXUser2.TabIndex = 5
        '
        'Text_ShifrYUser2
        '
        Me.Text_ShifrYUser2.Location = New Point(289, 29)
        Me.Text_ShifrYUser2.Name = "Text_ShifrYUser2"
        Me.Text_ShifrYUser2.Size = New Size(50, 20)
        Me.Text_ShifrYUser2.TabIndex = 6
        '
        'Check_NomerListaUser2
        '
        Me.Check_NomerListaUser2.Location = New Point(3, 59)
        Me.Check_NomerListaUser2.Name = "Check_NomerListaUser2"
        Me.Check_NomerListaUser2.Size = New Size(150, 24)
        Me.Check_NomerListaUser2.TabIndex = 7
        Me.Check_NomerListaUser2.Text = "Check_NomerListaUser2"
        '
        'Label23
        '
        Me.Label23.Location = New Point(177, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New Size(50, 20)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Label23"
        '
        'Text_NomerListaXUser2
        '
        Me.Text_NomerListaXUser2.Location = New Point(233, 59)
        Me.Text_NomerListaXUser2.Name = "Text_NomerListaXUser2"
        Me.Text_NomerListaXUser2.Size = New Size(50, 20)
        Me.Text_NomerListaXUser2.TabIndex = 9
        '
        'Text_NomerListaYUser2
        '
        Me.Text_NomerListaYUser2.Location = New Point(289, 59)
        Me.Text_NomerListaYUser2.Name = "Text_NomerListaYUser2"
        Me.Text_NomerListaYUser2.Size = New Size(50, 20)
        Me.Text_NomerListaYUser2.TabIndex = 10
        '
        'Check_VsegoListovUser2
        '
        Me.Check_VsegoListovUser2.Location = New Point(3, 89)
        Me.Check_VsegoListovUser2.Name = "Check_VsegoListovUser2"
        Me.Check_VsegoListovUser2.Size = New Size(156, 24)
        Me.Check_VsegoListovUser2.TabIndex = 11
        Me.Check_VsegoListovUser2.Text = "Check_VsegoListovUser2"
        '
        'Label24
        '
        Me.Label24.Location = New Point(177, 89)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New Size(50, 20)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Label24"
        '
        'Text_VsegoListovXUser2
        '
        Me.Text_VsegoListovXUser2.Location = New Point(233, 89)
        Me.Text_VsegoListovXUser2.Name = "Text_VsegoListovXUser2"
        Me.Text_VsegoListovXUser2.Size = New Size(50, 20)
        Me.Text_VsegoListovXUser2.TabIndex = 13
        '
        'Text_VsegoListovYUser2
        '
        Me.Text_VsegoListovYUser2.Location = New Point(289, 89)
        Me.Text_VsegoListovYUser2.Name = "Text_VsegoListovYUser2"
        Me.Text_VsegoListovYUser2.Size = New Size(50, 20)
        Me.Text_VsegoListovYUser2.TabIndex = 14
        '
        'Check_NaimenovanieUser2
        '
        Me.Check_NaimenovanieUser2.Location = New Point(3, 119)
        Me.Check_NaimenovanieUser2.Name = "Check_NaimenovanieUser2"
        Me.Check_NaimenovanieUser2.Size = New Size(162, 24)
        Me.Check_NaimenovanieUser2.TabIndex = 15
        Me.Check_NaimenovanieUser2.Text = "Check_NaimenovanieUser2"
        '
        'Label25
        '
        Me.Label25.Location = New Point(177, 119)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New Size(50, 20)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "Label25"
        '
        'Text_NaimenovanieXUser2
        '
        Me.Text_NaimenovanieXUser2.Location = New Point(233, 119)
        Me.Text_NaimenovanieXUser2.Name = "Text_NaimenovanieXUser2"
        Me.Text_NaimenovanieXUser2.Size = New Size(50, 20)
        Me.Text_NaimenovanieXUser2.TabIndex = 17
        '
        'Text_NaimenovanieYUser2
        '
        Me.Text_NaimenovanieYUser2.Location = New Point(289, 119)
        Me.Text_NaimenovanieYUser2.Name = "Text_NaimenovanieYUser2"
        Me.Text_NaimenovanieYUser2.Size = New Size(50, 20)
        Me.Text_NaimenovanieYUser2.TabIndex = 18
        '
        'Check_NomerStraniciUser2
        '
        Me.Check_NomerStraniciUser2.Location = New Point(3, 149)
        Me.Check_NomerStraniciUser2.Name = "Check_NomerStraniciUser2"
        Me.Check_NomerStraniciUser2.Size = New Size(168, 24)
        Me.Check_NomerStraniciUser2.TabIndex = 19
        Me.Check_NomerStraniciUser2.Text = "Check_NomerStraniciUser2"
        '
        'Label26
        '
        Me.Label26.Location = New Point(177, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New Size(50, 20)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Label26"
        '
        'Text_NomerStraniciXUser2
        '
        Me.Text_NomerStraniciXUser2.Location = New Point(233, 149)
        Me.Text_NomerStraniciXUser2.Name = "Text_NomerStraniciXUser2"
        Me.Text_NomerStraniciXUser2.Size = New Size(50, 20)
        Me.Text_NomerStraniciXUser2.TabIndex = 21
        '
        'Text_NomerStraniciYUser2
        '
        Me.Text_NomerStraniciYUser2.Location = New Point(289, 149)
        Me.Text_NomerStraniciYUser2.Name = "Text_NomerStraniciYUser2"
        Me.Text_NomerStraniciYUser2.Size = New Size(50, 20)
        Me.Text_NomerStraniciYUser2.TabIndex = 22
        '
        'Check_ReviziaUser2
        '
        Me.Check_ReviziaUser2.Location = New Point(3, 179)
        Me.Check_ReviziaUser2.Name = "Check_ReviziaUser2"
        Me.Check_ReviziaUser2.Size = New Size(132, 24)
        Me.Check_ReviziaUser2.TabIndex = 23
        Me.Check_ReviziaUser2.Text = "Check_ReviziaUser2"
        '
        'Label27
        '
        Me.Label27.Location = New Point(177, 179)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New Size(50, 20)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Label27"
        '
        'Text_ReviziaXUser2
        '
        Me.Text_ReviziaXUser2.Location = New Point(233, 179)
        Me.Text_ReviziaXUser2.Name = "Text_ReviziaXUser2"
        Me.Text_ReviziaXUser2.Size = New Size(50, 20)
        Me.Text_ReviziaXUser2.TabIndex = 25
        '
        'Text_ReviziaYUser2
        '
        Me.Text_ReviziaYUser2.Location = New Point(289, 179)
        Me.Text_ReviziaYUser2.Name = "Text_ReviziaYUser2"
        Me.Text_ReviziaYUser2.Size = New Size(50, 20)
        Me.Text_ReviziaYUser2.TabIndex = 26
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel6.Location = New Point(3, 919)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel6.Size = New Size(231, 31)
        Me.TableLayoutPanel6.TabIndex = 2
        '
        'Button_Default
        '
        Me.Button_Default.Location = New Point(9, 3)
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.Size = New Size(114, 25)
        Me.Button_Default.TabIndex = 0
        Me.Button_Default.Text = "Button_Default"
        '
        'Button_Save
        '
        Me.Button_Save.Location = New Point(135, 3)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New Size(93, 25)
        Me.Button_Save.TabIndex = 1
        Me.Button_Save.Text = "Button_Save"
        '
        'FOknoNastrShtampTablica
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(930, 965)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "FOknoNastrShtampTablica"
        Me.ShowInTaskbar = False
        Me.Text = "FOknoNastrShtampTablica"
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Frame_ParamShtamp.ResumeLayout(False)
        Me.Frame_ParamShtamp.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Frame_ShtampTablica.ResumeLayout(False)
        Me.Frame_ShtampTablica.PerformLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame_Titul.ResumeLayout(False)
        Me.Frame_Titul.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Frame_Forma3.ResumeLayout(False)
        Me.Frame_Forma3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Frame_Forma5.ResumeLayout(False)
        Me.Frame_Forma5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Frame_Forma6.ResumeLayout(False)
        Me.Frame_Forma6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

Partial Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LblHeaderName = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.TbxOT_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxHR_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxGI_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxEG_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxCR_WT = New DevExpress.XtraEditors.TextEdit
        Me.TbxOT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.TbxHR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGI_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.TbxC1OT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.TbxC1HR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.TbxC1GI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.TbxC1EG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl
        Me.TbxC1CR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.TbxScrapOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.TbxScrapHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl
        Me.TbxScrapGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl
        Me.TbxScrapEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.TbxScrapCR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.TbxCPOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCPHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCPGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCPEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCPCR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.TbxCFOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCFHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCFGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCFEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCFCR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.TbxSpOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSpHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSpGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSpEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSpCR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxTEOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTEHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTEGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTEEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTECR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxSGOT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSGHR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSGGI = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSGEG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSGCR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxOT_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxHR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGI_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEG_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCR_OPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEND_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBEGIN_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnIndProcess = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.TbxOT_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGI_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEG_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCR_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGI_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.TbxC1OT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxC1HR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxC1GI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxC1EG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxC1CR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.TbxScrapOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.TbxCPOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCPHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCPGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCPEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCPCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.TbxCFOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCFHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCFGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCFEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCFCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxSpOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxTEOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTEHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTEGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTEEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTECR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxSGOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSGHR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSGGI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSGEG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSGCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxOT_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGI_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEG_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCR_OPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxEND_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBEGIN_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BackgroundImage = My.Resources.Resources.Header2
        Me.PanelControl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LblHeaderName)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl3.TabIndex = 4
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LblHeaderName
        '
        Me.LblHeaderName.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblHeaderName.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderName.Appearance.Options.UseFont = True
        Me.LblHeaderName.Appearance.Options.UseForeColor = True
        Me.LblHeaderName.Location = New System.Drawing.Point(28, 0)
        Me.LblHeaderName.Name = "LblHeaderName"
        Me.LblHeaderName.Size = New System.Drawing.Size(607, 45)
        Me.LblHeaderName.TabIndex = 0
        Me.LblHeaderName.Text = "ZENRATOR012  โปรแกรมเก็บยอดคงเหลือ F/G ไว้คำนวณ COST"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 56)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(992, 609)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(983, 575)
        Me.XtraTabPage1.Text = "Data"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(977, 522)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl9, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(973, 518)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.TbxOT_WT)
        Me.GroupControl9.Controls.Add(Me.TbxHR_WT)
        Me.GroupControl9.Controls.Add(Me.TbxGI_WT)
        Me.GroupControl9.Controls.Add(Me.TbxEG_WT)
        Me.GroupControl9.Controls.Add(Me.TbxCR_WT)
        Me.GroupControl9.Controls.Add(Me.TbxOT_AMT)
        Me.GroupControl9.Controls.Add(Me.LabelControl83)
        Me.GroupControl9.Controls.Add(Me.TbxHR_AMT)
        Me.GroupControl9.Controls.Add(Me.LabelControl84)
        Me.GroupControl9.Controls.Add(Me.TbxGI_AMT)
        Me.GroupControl9.Controls.Add(Me.LabelControl85)
        Me.GroupControl9.Controls.Add(Me.LabelControl86)
        Me.GroupControl9.Controls.Add(Me.TbxEG_AMT)
        Me.GroupControl9.Controls.Add(Me.LabelControl87)
        Me.GroupControl9.Controls.Add(Me.LabelControl88)
        Me.GroupControl9.Controls.Add(Me.LabelControl89)
        Me.GroupControl9.Controls.Add(Me.TbxCR_AMT)
        Me.GroupControl9.Controls.Add(Me.LabelControl90)
        Me.GroupControl9.Controls.Add(Me.LabelControl97)
        Me.GroupControl9.Controls.Add(Me.LabelControl96)
        Me.GroupControl9.Controls.Add(Me.LabelControl95)
        Me.GroupControl9.Controls.Add(Me.LabelControl94)
        Me.GroupControl9.Controls.Add(Me.LabelControl93)
        Me.GroupControl9.Controls.Add(Me.LabelControl91)
        Me.GroupControl9.Controls.Add(Me.LabelControl92)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(651, 347)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(319, 168)
        Me.GroupControl9.TabIndex = 8
        Me.GroupControl9.Text = "Cut Other"
        '
        'TbxOT_WT
        '
        Me.TbxOT_WT.EnterMoveNextControl = True
        Me.TbxOT_WT.Location = New System.Drawing.Point(81, 141)
        Me.TbxOT_WT.Name = "TbxOT_WT"
        Me.TbxOT_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOT_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxOT_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOT_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOT_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxOT_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT_WT.Properties.Mask.EditMask = "n3"
        Me.TbxOT_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOT_WT.Size = New System.Drawing.Size(63, 22)
        Me.TbxOT_WT.TabIndex = 9
        '
        'TbxHR_WT
        '
        Me.TbxHR_WT.EnterMoveNextControl = True
        Me.TbxHR_WT.Location = New System.Drawing.Point(81, 113)
        Me.TbxHR_WT.Name = "TbxHR_WT"
        Me.TbxHR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxHR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxHR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxHR_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxHR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR_WT.Properties.Mask.EditMask = "n3"
        Me.TbxHR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxHR_WT.Size = New System.Drawing.Size(63, 22)
        Me.TbxHR_WT.TabIndex = 7
        '
        'TbxGI_WT
        '
        Me.TbxGI_WT.EnterMoveNextControl = True
        Me.TbxGI_WT.Location = New System.Drawing.Point(81, 85)
        Me.TbxGI_WT.Name = "TbxGI_WT"
        Me.TbxGI_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGI_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxGI_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGI_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGI_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxGI_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI_WT.Properties.Mask.EditMask = "n3"
        Me.TbxGI_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGI_WT.Size = New System.Drawing.Size(63, 22)
        Me.TbxGI_WT.TabIndex = 5
        '
        'TbxEG_WT
        '
        Me.TbxEG_WT.EnterMoveNextControl = True
        Me.TbxEG_WT.Location = New System.Drawing.Point(81, 57)
        Me.TbxEG_WT.Name = "TbxEG_WT"
        Me.TbxEG_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEG_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxEG_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEG_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEG_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxEG_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG_WT.Properties.Mask.EditMask = "n3"
        Me.TbxEG_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEG_WT.Size = New System.Drawing.Size(63, 22)
        Me.TbxEG_WT.TabIndex = 3
        '
        'TbxCR_WT
        '
        Me.TbxCR_WT.EnterMoveNextControl = True
        Me.TbxCR_WT.Location = New System.Drawing.Point(81, 29)
        Me.TbxCR_WT.Name = "TbxCR_WT"
        Me.TbxCR_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCR_WT.Properties.Appearance.Options.UseFont = True
        Me.TbxCR_WT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCR_WT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCR_WT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCR_WT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR_WT.Properties.Mask.EditMask = "n3"
        Me.TbxCR_WT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCR_WT.Size = New System.Drawing.Size(63, 22)
        Me.TbxCR_WT.TabIndex = 1
        '
        'TbxOT_AMT
        '
        Me.TbxOT_AMT.EnterMoveNextControl = True
        Me.TbxOT_AMT.Location = New System.Drawing.Point(191, 141)
        Me.TbxOT_AMT.Name = "TbxOT_AMT"
        Me.TbxOT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOT_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxOT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOT_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxOT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOT_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxOT_AMT.TabIndex = 10
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl83.Location = New System.Drawing.Point(275, 145)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl83.TabIndex = 60
        Me.LabelControl83.Text = "บาท"
        '
        'TbxHR_AMT
        '
        Me.TbxHR_AMT.EnterMoveNextControl = True
        Me.TbxHR_AMT.Location = New System.Drawing.Point(191, 113)
        Me.TbxHR_AMT.Name = "TbxHR_AMT"
        Me.TbxHR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxHR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxHR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxHR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxHR_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxHR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxHR_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxHR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxHR_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxHR_AMT.TabIndex = 8
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl84.Location = New System.Drawing.Point(275, 117)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl84.TabIndex = 60
        Me.LabelControl84.Text = "บาท"
        '
        'TbxGI_AMT
        '
        Me.TbxGI_AMT.EnterMoveNextControl = True
        Me.TbxGI_AMT.Location = New System.Drawing.Point(191, 85)
        Me.TbxGI_AMT.Name = "TbxGI_AMT"
        Me.TbxGI_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGI_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxGI_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGI_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGI_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxGI_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxGI_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxGI_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGI_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxGI_AMT.TabIndex = 6
        '
        'LabelControl85
        '
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl85.Appearance.Options.UseFont = True
        Me.LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl85.Location = New System.Drawing.Point(275, 89)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl85.TabIndex = 60
        Me.LabelControl85.Text = "บาท"
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Appearance.Options.UseTextOptions = True
        Me.LabelControl86.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl86.Location = New System.Drawing.Point(5, 144)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl86.TabIndex = 60
        Me.LabelControl86.Text = "น้ำหนัก OT"
        '
        'TbxEG_AMT
        '
        Me.TbxEG_AMT.EnterMoveNextControl = True
        Me.TbxEG_AMT.Location = New System.Drawing.Point(191, 57)
        Me.TbxEG_AMT.Name = "TbxEG_AMT"
        Me.TbxEG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxEG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEG_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxEG_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxEG_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxEG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEG_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxEG_AMT.TabIndex = 4
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Appearance.Options.UseTextOptions = True
        Me.LabelControl87.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl87.Location = New System.Drawing.Point(5, 116)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl87.TabIndex = 60
        Me.LabelControl87.Text = "น้ำหนัก HR"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl88.Location = New System.Drawing.Point(275, 61)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl88.TabIndex = 60
        Me.LabelControl88.Text = "บาท"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseTextOptions = True
        Me.LabelControl89.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl89.Location = New System.Drawing.Point(5, 88)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl89.TabIndex = 60
        Me.LabelControl89.Text = "น้ำหนัก GI"
        '
        'TbxCR_AMT
        '
        Me.TbxCR_AMT.EnterMoveNextControl = True
        Me.TbxCR_AMT.Location = New System.Drawing.Point(191, 29)
        Me.TbxCR_AMT.Name = "TbxCR_AMT"
        Me.TbxCR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxCR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCR_AMT.Properties.DisplayFormat.FormatString = "n3"
        Me.TbxCR_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxCR_AMT.Properties.Mask.EditMask = "n3"
        Me.TbxCR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCR_AMT.Size = New System.Drawing.Size(78, 22)
        Me.TbxCR_AMT.TabIndex = 2
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Appearance.Options.UseTextOptions = True
        Me.LabelControl90.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl90.Location = New System.Drawing.Point(5, 60)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl90.TabIndex = 60
        Me.LabelControl90.Text = "น้ำหนัก EG"
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl97.Location = New System.Drawing.Point(150, 144)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl97.TabIndex = 60
        Me.LabelControl97.Text = "ราคา"
        '
        'LabelControl96
        '
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.Options.UseFont = True
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl96.Location = New System.Drawing.Point(150, 117)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl96.TabIndex = 60
        Me.LabelControl96.Text = "ราคา"
        '
        'LabelControl95
        '
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl95.Appearance.Options.UseFont = True
        Me.LabelControl95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl95.Location = New System.Drawing.Point(150, 89)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl95.TabIndex = 60
        Me.LabelControl95.Text = "ราคา"
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl94.Location = New System.Drawing.Point(150, 61)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl94.TabIndex = 60
        Me.LabelControl94.Text = "ราคา"
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl93.Location = New System.Drawing.Point(150, 32)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl93.TabIndex = 60
        Me.LabelControl93.Text = "ราคา"
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl91.Location = New System.Drawing.Point(275, 33)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(35, 16)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNote
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNote))
        Dim cmbAnomalia_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cmbTipoAnomalia_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.pnlfiltro = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlfiltroContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCodiceRiga = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.pnlPulsanti = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlPulsantiContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ok = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.pnldati = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.pnlAnomalie = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlAnomalieContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX()
        Me.AnomaliePerOperatore = New System.Windows.Forms.BindingSource(Me.components)
        Me.Produzione = New Timeline2.Produzione()
        Me.lblNessunaNota = New System.Windows.Forms.Label()
        Me.pnlNuova = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlNuovaContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmb1 = New Janus.Windows.EditControls.UIButton()
        Me.cmb2 = New Janus.Windows.EditControls.UIButton()
        Me.cmb3 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton4 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton5 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton6 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton7 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton8 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton9 = New Janus.Windows.EditControls.UIButton()
        Me.cmb0 = New Janus.Windows.EditControls.UIButton()
        Me.UiButton1 = New Janus.Windows.EditControls.UIButton()
        Me.txtQtaRiferimento = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbAnomalia = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.ElencoAnomalie = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbTipoAnomalia = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.TipoAnomalie = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtNote = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Filtro = New Janus.Windows.UI.Dock.UIPanel()
        Me.FiltroContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Dati = New Janus.Windows.UI.Dock.UIPanel()
        Me.DatiContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pulsanti = New Janus.Windows.UI.Dock.UIPanel()
        Me.pulsantiContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.AnomaliaTableAdapter = New Timeline2.ProduzioneTableAdapters.AnomaliaTableAdapter()
        Me.TabelleTableAdapter = New Timeline2.ProduzioneTableAdapters.TabelleTableAdapter()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlfiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlfiltro.SuspendLayout()
        Me.pnlfiltroContainer.SuspendLayout()
        CType(Me.pnlPulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPulsanti.SuspendLayout()
        Me.pnlPulsantiContainer.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pnldati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnldati.SuspendLayout()
        CType(Me.pnlAnomalie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAnomalie.SuspendLayout()
        Me.pnlAnomalieContainer.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnomaliePerOperatore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Produzione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlNuova, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNuova.SuspendLayout()
        Me.pnlNuovaContainer.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cmbAnomalia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoAnomalie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoAnomalia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAnomalie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Filtro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Filtro.SuspendLayout()
        CType(Me.Dati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dati.SuspendLayout()
        CType(Me.pulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pulsanti.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.pnlfiltro.Id = New System.Guid("10ef42ab-2b21-4ec1-b56e-4cda96313cef")
        Me.UiPanelManager1.Panels.Add(Me.pnlfiltro)
        Me.pnlPulsanti.Id = New System.Guid("2a7f9c77-16ad-491c-b780-1604c98805e4")
        Me.UiPanelManager1.Panels.Add(Me.pnlPulsanti)
        Me.pnldati.Id = New System.Guid("2e07e68a-d70f-408d-b054-5e52d576bf71")
        Me.pnldati.StaticGroup = True
        Me.pnlAnomalie.Id = New System.Guid("5665ebab-3b4e-4bd5-b5b3-eed93a95cab4")
        Me.pnldati.Panels.Add(Me.pnlAnomalie)
        Me.pnlNuova.Id = New System.Guid("12fa7a64-69ed-4931-b1f5-b43b1d60cf78")
        Me.pnldati.Panels.Add(Me.pnlNuova)
        Me.UiPanelManager1.Panels.Add(Me.pnldati)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("10ef42ab-2b21-4ec1-b56e-4cda96313cef"), Janus.Windows.UI.Dock.PanelDockStyle.Top, New System.Drawing.Size(1010, 46), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2a7f9c77-16ad-491c-b780-1604c98805e4"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(1010, 134), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2e07e68a-d70f-408d-b054-5e52d576bf71"), Janus.Windows.UI.Dock.PanelGroupStyle.Custom, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(1010, 548), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("5665ebab-3b4e-4bd5-b5b3-eed93a95cab4"), New System.Guid("2e07e68a-d70f-408d-b054-5e52d576bf71"), 422, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("12fa7a64-69ed-4931-b1f5-b43b1d60cf78"), New System.Guid("2e07e68a-d70f-408d-b054-5e52d576bf71"), 447, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("10ef42ab-2b21-4ec1-b56e-4cda96313cef"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2a7f9c77-16ad-491c-b780-1604c98805e4"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2e07e68a-d70f-408d-b054-5e52d576bf71"), Janus.Windows.UI.Dock.PanelGroupStyle.Custom, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("5665ebab-3b4e-4bd5-b5b3-eed93a95cab4"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("12fa7a64-69ed-4931-b1f5-b43b1d60cf78"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'pnlfiltro
        '
        Me.pnlfiltro.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.pnlfiltro.InnerContainer = Me.pnlfiltroContainer
        Me.pnlfiltro.Location = New System.Drawing.Point(3, 3)
        Me.pnlfiltro.Name = "pnlfiltro"
        Me.pnlfiltro.Size = New System.Drawing.Size(1010, 46)
        Me.pnlfiltro.TabIndex = 4
        Me.pnlfiltro.Text = "Panel 0"
        '
        'pnlfiltroContainer
        '
        Me.pnlfiltroContainer.Controls.Add(Me.Label1)
        Me.pnlfiltroContainer.Controls.Add(Me.txtCodiceRiga)
        Me.pnlfiltroContainer.Location = New System.Drawing.Point(1, 1)
        Me.pnlfiltroContainer.Name = "pnlfiltroContainer"
        Me.pnlfiltroContainer.Size = New System.Drawing.Size(1008, 40)
        Me.pnlfiltroContainer.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Identificatore Riga di produzione"
        '
        'txtCodiceRiga
        '
        Me.txtCodiceRiga.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodiceRiga.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceRiga.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodiceRiga.Location = New System.Drawing.Point(286, 6)
        Me.txtCodiceRiga.Name = "txtCodiceRiga"
        Me.txtCodiceRiga.Size = New System.Drawing.Size(716, 29)
        Me.txtCodiceRiga.TabIndex = 0
        '
        'pnlPulsanti
        '
        Me.pnlPulsanti.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.pnlPulsanti.InnerContainer = Me.pnlPulsantiContainer
        Me.pnlPulsanti.Location = New System.Drawing.Point(3, 597)
        Me.pnlPulsanti.Name = "pnlPulsanti"
        Me.pnlPulsanti.Size = New System.Drawing.Size(1010, 134)
        Me.pnlPulsanti.TabIndex = 4
        Me.pnlPulsanti.Text = "Panel 0"
        '
        'pnlPulsantiContainer
        '
        Me.pnlPulsantiContainer.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlPulsantiContainer.Location = New System.Drawing.Point(1, 5)
        Me.pnlPulsantiContainer.Name = "pnlPulsantiContainer"
        Me.pnlPulsantiContainer.Size = New System.Drawing.Size(1008, 128)
        Me.pnlPulsantiContainer.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ok, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1008, 128)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'ok
        '
        Me.ok.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok.Location = New System.Drawing.Point(584, 30)
        Me.ok.Margin = New System.Windows.Forms.Padding(80, 30, 80, 30)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(344, 68)
        Me.ok.TabIndex = 7
        Me.ok.TabStop = False
        Me.ok.Text = "Aggiungi"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(80, 30)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(80, 30, 80, 30)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(344, 68)
        Me.Cancel.TabIndex = 6
        Me.Cancel.TabStop = False
        Me.Cancel.Text = "Esci"
        '
        'pnldati
        '
        Me.pnldati.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.pnldati.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Custom
        Me.pnldati.Location = New System.Drawing.Point(3, 49)
        Me.pnldati.Name = "pnldati"
        Me.pnldati.Size = New System.Drawing.Size(1010, 548)
        Me.pnldati.TabIndex = 4
        Me.pnldati.Text = "Panel 0"
        '
        'pnlAnomalie
        '
        Me.pnlAnomalie.InnerContainer = Me.pnlAnomalieContainer
        Me.pnlAnomalie.Location = New System.Drawing.Point(0, 0)
        Me.pnlAnomalie.Name = "pnlAnomalie"
        Me.pnlAnomalie.Size = New System.Drawing.Size(489, 548)
        Me.pnlAnomalie.TabIndex = 4
        Me.pnlAnomalie.Text = "Elenco Note"
        '
        'pnlAnomalieContainer
        '
        Me.pnlAnomalieContainer.Controls.Add(Me.GridEX1)
        Me.pnlAnomalieContainer.Controls.Add(Me.lblNessunaNota)
        Me.pnlAnomalieContainer.Location = New System.Drawing.Point(1, 23)
        Me.pnlAnomalieContainer.Name = "pnlAnomalieContainer"
        Me.pnlAnomalieContainer.Size = New System.Drawing.Size(487, 524)
        Me.pnlAnomalieContainer.TabIndex = 0
        '
        'GridEX1
        '
        Me.GridEX1.ColumnAutoResize = True
        Me.GridEX1.DataSource = Me.AnomaliePerOperatore
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(487, 524)
        Me.GridEX1.TabIndex = 1
        Me.GridEX1.TabStop = False
        '
        'AnomaliePerOperatore
        '
        Me.AnomaliePerOperatore.DataMember = "Anomalia"
        Me.AnomaliePerOperatore.DataSource = Me.Produzione
        '
        'Produzione
        '
        Me.Produzione.DataSetName = "Produzione"
        Me.Produzione.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNessunaNota
        '
        Me.lblNessunaNota.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNessunaNota.AutoSize = True
        Me.lblNessunaNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNessunaNota.Location = New System.Drawing.Point(85, 225)
        Me.lblNessunaNota.Name = "lblNessunaNota"
        Me.lblNessunaNota.Size = New System.Drawing.Size(317, 25)
        Me.lblNessunaNota.TabIndex = 2
        Me.lblNessunaNota.Text = "NESSUNA NOTA PRESENTE"
        '
        'pnlNuova
        '
        Me.pnlNuova.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.pnlNuova.InnerContainer = Me.pnlNuovaContainer
        Me.pnlNuova.Location = New System.Drawing.Point(493, 0)
        Me.pnlNuova.Name = "pnlNuova"
        Me.pnlNuova.Size = New System.Drawing.Size(517, 548)
        Me.pnlNuova.TabIndex = 4
        Me.pnlNuova.Text = "Panel 0"
        '
        'pnlNuovaContainer
        '
        Me.pnlNuovaContainer.Controls.Add(Me.TableLayoutPanel2)
        Me.pnlNuovaContainer.Controls.Add(Me.txtQtaRiferimento)
        Me.pnlNuovaContainer.Controls.Add(Me.Label4)
        Me.pnlNuovaContainer.Controls.Add(Me.cmbAnomalia)
        Me.pnlNuovaContainer.Controls.Add(Me.cmbTipoAnomalia)
        Me.pnlNuovaContainer.Controls.Add(Me.txtNote)
        Me.pnlNuovaContainer.Controls.Add(Me.Label3)
        Me.pnlNuovaContainer.Controls.Add(Me.Label2)
        Me.pnlNuovaContainer.Location = New System.Drawing.Point(1, 1)
        Me.pnlNuovaContainer.Name = "pnlNuovaContainer"
        Me.pnlNuovaContainer.Size = New System.Drawing.Size(515, 546)
        Me.pnlNuovaContainer.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmb1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cmb2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cmb3, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton5, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton6, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton7, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmb0, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.UiButton1, 0, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(200, 110)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(310, 315)
        Me.TableLayoutPanel2.TabIndex = 11
        '
        'cmb1
        '
        Me.cmb1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb1.Location = New System.Drawing.Point(3, 127)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(96, 56)
        Me.cmb1.TabIndex = 0
        Me.cmb1.Text = "1"
        '
        'cmb2
        '
        Me.cmb2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb2.Location = New System.Drawing.Point(105, 127)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(99, 56)
        Me.cmb2.TabIndex = 1
        Me.cmb2.Text = "2"
        '
        'cmb3
        '
        Me.cmb3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb3.Location = New System.Drawing.Point(210, 127)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Size = New System.Drawing.Size(97, 56)
        Me.cmb3.TabIndex = 2
        Me.cmb3.Text = "3"
        '
        'UiButton4
        '
        Me.UiButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton4.Location = New System.Drawing.Point(3, 65)
        Me.UiButton4.Name = "UiButton4"
        Me.UiButton4.Size = New System.Drawing.Size(96, 56)
        Me.UiButton4.TabIndex = 3
        Me.UiButton4.Text = "4"
        '
        'UiButton5
        '
        Me.UiButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton5.Location = New System.Drawing.Point(105, 65)
        Me.UiButton5.Name = "UiButton5"
        Me.UiButton5.Size = New System.Drawing.Size(99, 56)
        Me.UiButton5.TabIndex = 4
        Me.UiButton5.Text = "5"
        '
        'UiButton6
        '
        Me.UiButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton6.Location = New System.Drawing.Point(210, 65)
        Me.UiButton6.Name = "UiButton6"
        Me.UiButton6.Size = New System.Drawing.Size(97, 56)
        Me.UiButton6.TabIndex = 5
        Me.UiButton6.Text = "6"
        '
        'UiButton7
        '
        Me.UiButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton7.Location = New System.Drawing.Point(3, 3)
        Me.UiButton7.Name = "UiButton7"
        Me.UiButton7.Size = New System.Drawing.Size(96, 56)
        Me.UiButton7.TabIndex = 6
        Me.UiButton7.Text = "7"
        '
        'UiButton8
        '
        Me.UiButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton8.Location = New System.Drawing.Point(105, 3)
        Me.UiButton8.Name = "UiButton8"
        Me.UiButton8.Size = New System.Drawing.Size(99, 56)
        Me.UiButton8.TabIndex = 7
        Me.UiButton8.Text = "8"
        '
        'UiButton9
        '
        Me.UiButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton9.Location = New System.Drawing.Point(210, 3)
        Me.UiButton9.Name = "UiButton9"
        Me.UiButton9.Size = New System.Drawing.Size(97, 56)
        Me.UiButton9.TabIndex = 8
        Me.UiButton9.Text = "9"
        '
        'cmb0
        '
        Me.cmb0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb0.Location = New System.Drawing.Point(105, 189)
        Me.cmb0.Name = "cmb0"
        Me.cmb0.Size = New System.Drawing.Size(99, 56)
        Me.cmb0.TabIndex = 9
        Me.cmb0.Text = "0"
        '
        'UiButton1
        '
        Me.UiButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiButton1.Location = New System.Drawing.Point(3, 251)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(96, 61)
        Me.UiButton1.TabIndex = 10
        Me.UiButton1.Text = "Del"
        '
        'txtQtaRiferimento
        '
        Me.txtQtaRiferimento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQtaRiferimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.txtQtaRiferimento.Location = New System.Drawing.Point(25, 195)
        Me.txtQtaRiferimento.Name = "txtQtaRiferimento"
        Me.txtQtaRiferimento.Size = New System.Drawing.Size(155, 38)
        Me.txtQtaRiferimento.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Quantità rilavorata"
        '
        'cmbAnomalia
        '
        Me.cmbAnomalia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnomalia.DataSource = Me.ElencoAnomalie
        cmbAnomalia_DesignTimeLayout.LayoutString = resources.GetString("cmbAnomalia_DesignTimeLayout.LayoutString")
        Me.cmbAnomalia.DesignTimeLayout = cmbAnomalia_DesignTimeLayout
        Me.cmbAnomalia.DisplayMember = "Descrizione"
        Me.cmbAnomalia.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.cmbAnomalia.Location = New System.Drawing.Point(60, 55)
        Me.cmbAnomalia.Name = "cmbAnomalia"
        Me.cmbAnomalia.SelectedIndex = -1
        Me.cmbAnomalia.SelectedItem = Nothing
        Me.cmbAnomalia.Size = New System.Drawing.Size(450, 38)
        Me.cmbAnomalia.TabIndex = 3
        Me.cmbAnomalia.ValueMember = "Codice"
        '
        'ElencoAnomalie
        '
        Me.ElencoAnomalie.DataMember = "Tabelle"
        Me.ElencoAnomalie.DataSource = Me.Produzione
        '
        'cmbTipoAnomalia
        '
        Me.cmbTipoAnomalia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTipoAnomalia.DataSource = Me.TipoAnomalie
        cmbTipoAnomalia_DesignTimeLayout.LayoutString = resources.GetString("cmbTipoAnomalia_DesignTimeLayout.LayoutString")
        Me.cmbTipoAnomalia.DesignTimeLayout = cmbTipoAnomalia_DesignTimeLayout
        Me.cmbTipoAnomalia.DisplayMember = "Descrizione"
        Me.cmbTipoAnomalia.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.cmbTipoAnomalia.Location = New System.Drawing.Point(60, 5)
        Me.cmbTipoAnomalia.Name = "cmbTipoAnomalia"
        Me.cmbTipoAnomalia.SelectedIndex = -1
        Me.cmbTipoAnomalia.SelectedItem = Nothing
        Me.cmbTipoAnomalia.Size = New System.Drawing.Size(450, 38)
        Me.cmbTipoAnomalia.TabIndex = 2
        Me.cmbTipoAnomalia.ValueMember = "Codice"
        '
        'TipoAnomalie
        '
        Me.TipoAnomalie.DataMember = "Tabelle"
        Me.TipoAnomalie.DataSource = Me.Produzione
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.txtNote.Location = New System.Drawing.Point(5, 435)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(505, 107)
        Me.txtNote.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Nota"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Tipo"
        '
        'Filtro
        '
        Me.Filtro.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Filtro.InnerContainer = Me.FiltroContainer
        Me.Filtro.Location = New System.Drawing.Point(0, 0)
        Me.Filtro.Name = "Filtro"
        Me.Filtro.Size = New System.Drawing.Size(196, 158)
        Me.Filtro.TabIndex = 4
        Me.Filtro.Text = "Panel 1"
        '
        'FiltroContainer
        '
        Me.FiltroContainer.Location = New System.Drawing.Point(0, 0)
        Me.FiltroContainer.Name = "FiltroContainer"
        Me.FiltroContainer.Size = New System.Drawing.Size(196, 158)
        Me.FiltroContainer.TabIndex = 0
        '
        'Dati
        '
        Me.Dati.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Dati.InnerContainer = Me.DatiContainer
        Me.Dati.Location = New System.Drawing.Point(0, 162)
        Me.Dati.Name = "Dati"
        Me.Dati.Size = New System.Drawing.Size(196, 158)
        Me.Dati.TabIndex = 4
        Me.Dati.Text = "Panel 1"
        '
        'DatiContainer
        '
        Me.DatiContainer.Location = New System.Drawing.Point(0, 0)
        Me.DatiContainer.Name = "DatiContainer"
        Me.DatiContainer.Size = New System.Drawing.Size(196, 158)
        Me.DatiContainer.TabIndex = 0
        '
        'pulsanti
        '
        Me.pulsanti.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.pulsanti.InnerContainer = Me.pulsantiContainer
        Me.pulsanti.Location = New System.Drawing.Point(0, 324)
        Me.pulsanti.Name = "pulsanti"
        Me.pulsanti.Size = New System.Drawing.Size(196, 157)
        Me.pulsanti.TabIndex = 4
        Me.pulsanti.Text = "Panel 1"
        '
        'pulsantiContainer
        '
        Me.pulsantiContainer.Location = New System.Drawing.Point(0, 0)
        Me.pulsantiContainer.Name = "pulsantiContainer"
        Me.pulsantiContainer.Size = New System.Drawing.Size(196, 157)
        Me.pulsantiContainer.TabIndex = 0
        '
        'AnomaliaTableAdapter
        '
        Me.AnomaliaTableAdapter.ClearBeforeFill = True
        '
        'TabelleTableAdapter
        '
        Me.TabelleTableAdapter.ClearBeforeFill = True
        '
        'frmNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.pnldati)
        Me.Controls.Add(Me.pnlPulsanti)
        Me.Controls.Add(Me.pnlfiltro)
        Me.Name = "frmNote"
        Me.Text = "N O T E"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlfiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlfiltro.ResumeLayout(False)
        Me.pnlfiltroContainer.ResumeLayout(False)
        Me.pnlfiltroContainer.PerformLayout()
        CType(Me.pnlPulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPulsanti.ResumeLayout(False)
        Me.pnlPulsantiContainer.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pnldati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnldati.ResumeLayout(False)
        CType(Me.pnlAnomalie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAnomalie.ResumeLayout(False)
        Me.pnlAnomalieContainer.ResumeLayout(False)
        Me.pnlAnomalieContainer.PerformLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnomaliePerOperatore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Produzione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlNuova, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNuova.ResumeLayout(False)
        Me.pnlNuovaContainer.ResumeLayout(False)
        Me.pnlNuovaContainer.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.cmbAnomalia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoAnomalie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoAnomalia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAnomalie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Filtro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Filtro.ResumeLayout(False)
        CType(Me.Dati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Dati.ResumeLayout(False)
        CType(Me.pulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pulsanti.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents Filtro As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents FiltroContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Dati As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents DatiContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pulsanti As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents pulsantiContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pnlPulsanti As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents pnlPulsantiContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pnlfiltro As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents pnlfiltroContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents pnldati As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents pnlAnomalie As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents pnlAnomalieContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pnlNuova As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents pnlNuovaContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCodiceRiga As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbAnomalia As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents cmbTipoAnomalia As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents AnomaliePerOperatore As System.Windows.Forms.BindingSource
    Friend WithEvents Produzione As Timeline2.Produzione
    Friend WithEvents AnomaliaTableAdapter As Timeline2.ProduzioneTableAdapters.AnomaliaTableAdapter
    Friend WithEvents TipoAnomalie As System.Windows.Forms.BindingSource
    Friend WithEvents TabelleTableAdapter As Timeline2.ProduzioneTableAdapters.TabelleTableAdapter
    Friend WithEvents ElencoAnomalie As System.Windows.Forms.BindingSource
    Friend WithEvents txtQtaRiferimento As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmb1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmb2 As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmb3 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton4 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton5 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton6 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton7 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton8 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton9 As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmb0 As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButton1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblNessunaNota As System.Windows.Forms.Label
End Class

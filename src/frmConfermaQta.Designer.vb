<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfermaQta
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
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel5 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel5Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pnlTastierino = New System.Windows.Forms.TableLayoutPanel()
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
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.txtQtaDaProdurre = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtQtaGiàProdotta = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.txtQuantita = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uiPanel3 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel3Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbData = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.intSecondi = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.intMinuti = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.intOre = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.uiPanel4 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel4Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel5.SuspendLayout()
        Me.uiPanel5Container.SuspendLayout()
        Me.pnlTastierino.SuspendLayout()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel2.SuspendLayout()
        Me.uiPanel2Container.SuspendLayout()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel3.SuspendLayout()
        Me.uiPanel3Container.SuspendLayout()
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel4.SuspendLayout()
        Me.uiPanel4Container.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel5.Id = New System.Guid("ae69c91d-bde0-4f8b-955d-624b18abede8")
        Me.UiPanelManager1.Panels.Add(Me.uiPanel5)
        Me.uiPanel0.Id = New System.Guid("451c4df4-af50-499f-a299-49568b9ff363")
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel1.Id = New System.Guid("c48c175c-edc4-40c0-96d7-ae03288307a7")
        Me.uiPanel0.Panels.Add(Me.uiPanel1)
        Me.uiPanel2.Id = New System.Guid("a2ae856f-91ce-4038-9a20-874b4d015b64")
        Me.uiPanel0.Panels.Add(Me.uiPanel2)
        Me.uiPanel3.Id = New System.Guid("cab2b247-e0c7-48e1-9397-1a68e3cdcf87")
        Me.uiPanel0.Panels.Add(Me.uiPanel3)
        Me.uiPanel4.Id = New System.Guid("b7674b76-524b-41d2-99fe-7d36602efc60")
        Me.uiPanel0.Panels.Add(Me.uiPanel4)
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(780, 501), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("c48c175c-edc4-40c0-96d7-ae03288307a7"), New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), 105, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a2ae856f-91ce-4038-9a20-874b4d015b64"), New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), 104, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("cab2b247-e0c7-48e1-9397-1a68e3cdcf87"), New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), 138, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("b7674b76-524b-41d2-99fe-7d36602efc60"), New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), 142, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("ae69c91d-bde0-4f8b-955d-624b18abede8"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(297, 501), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("451c4df4-af50-499f-a299-49568b9ff363"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("c48c175c-edc4-40c0-96d7-ae03288307a7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a2ae856f-91ce-4038-9a20-874b4d015b64"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("cab2b247-e0c7-48e1-9397-1a68e3cdcf87"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b7674b76-524b-41d2-99fe-7d36602efc60"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("ae69c91d-bde0-4f8b-955d-624b18abede8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel5
        '
        Me.uiPanel5.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel5.InnerContainer = Me.uiPanel5Container
        Me.uiPanel5.Location = New System.Drawing.Point(783, 3)
        Me.uiPanel5.Name = "uiPanel5"
        Me.uiPanel5.Size = New System.Drawing.Size(297, 501)
        Me.uiPanel5.TabIndex = 4
        Me.uiPanel5.Text = "Panel 5"
        '
        'uiPanel5Container
        '
        Me.uiPanel5Container.Controls.Add(Me.pnlTastierino)
        Me.uiPanel5Container.Dock = System.Windows.Forms.DockStyle.Right
        Me.uiPanel5Container.Location = New System.Drawing.Point(5, 1)
        Me.uiPanel5Container.Name = "uiPanel5Container"
        Me.uiPanel5Container.Size = New System.Drawing.Size(291, 499)
        Me.uiPanel5Container.TabIndex = 0
        '
        'pnlTastierino
        '
        Me.pnlTastierino.ColumnCount = 3
        Me.pnlTastierino.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.pnlTastierino.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.pnlTastierino.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.pnlTastierino.Controls.Add(Me.cmb1, 0, 2)
        Me.pnlTastierino.Controls.Add(Me.cmb2, 1, 2)
        Me.pnlTastierino.Controls.Add(Me.cmb3, 2, 2)
        Me.pnlTastierino.Controls.Add(Me.UiButton4, 0, 1)
        Me.pnlTastierino.Controls.Add(Me.UiButton5, 1, 1)
        Me.pnlTastierino.Controls.Add(Me.UiButton6, 2, 1)
        Me.pnlTastierino.Controls.Add(Me.UiButton7, 0, 0)
        Me.pnlTastierino.Controls.Add(Me.UiButton8, 1, 0)
        Me.pnlTastierino.Controls.Add(Me.UiButton9, 2, 0)
        Me.pnlTastierino.Controls.Add(Me.cmb0, 1, 3)
        Me.pnlTastierino.Controls.Add(Me.UiButton1, 0, 4)
        Me.pnlTastierino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTastierino.Location = New System.Drawing.Point(0, 0)
        Me.pnlTastierino.Name = "pnlTastierino"
        Me.pnlTastierino.RowCount = 6
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.18188!))
        Me.pnlTastierino.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.09059!))
        Me.pnlTastierino.Size = New System.Drawing.Size(291, 499)
        Me.pnlTastierino.TabIndex = 0
        '
        'cmb1
        '
        Me.cmb1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb1.Location = New System.Drawing.Point(3, 143)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(90, 64)
        Me.cmb1.TabIndex = 0
        Me.cmb1.Text = "1"
        '
        'cmb2
        '
        Me.cmb2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb2.Location = New System.Drawing.Point(99, 143)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(92, 64)
        Me.cmb2.TabIndex = 1
        Me.cmb2.Text = "2"
        '
        'cmb3
        '
        Me.cmb3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.cmb3.Location = New System.Drawing.Point(197, 143)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Size = New System.Drawing.Size(91, 64)
        Me.cmb3.TabIndex = 2
        Me.cmb3.Text = "3"
        '
        'UiButton4
        '
        Me.UiButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton4.Location = New System.Drawing.Point(3, 73)
        Me.UiButton4.Name = "UiButton4"
        Me.UiButton4.Size = New System.Drawing.Size(90, 64)
        Me.UiButton4.TabIndex = 3
        Me.UiButton4.Text = "4"
        '
        'UiButton5
        '
        Me.UiButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton5.Location = New System.Drawing.Point(99, 73)
        Me.UiButton5.Name = "UiButton5"
        Me.UiButton5.Size = New System.Drawing.Size(92, 64)
        Me.UiButton5.TabIndex = 4
        Me.UiButton5.Text = "5"
        '
        'UiButton6
        '
        Me.UiButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton6.Location = New System.Drawing.Point(197, 73)
        Me.UiButton6.Name = "UiButton6"
        Me.UiButton6.Size = New System.Drawing.Size(91, 64)
        Me.UiButton6.TabIndex = 5
        Me.UiButton6.Text = "6"
        '
        'UiButton7
        '
        Me.UiButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton7.Location = New System.Drawing.Point(3, 3)
        Me.UiButton7.Name = "UiButton7"
        Me.UiButton7.Size = New System.Drawing.Size(90, 64)
        Me.UiButton7.TabIndex = 6
        Me.UiButton7.Text = "7"
        '
        'UiButton8
        '
        Me.UiButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton8.Location = New System.Drawing.Point(99, 3)
        Me.UiButton8.Name = "UiButton8"
        Me.UiButton8.Size = New System.Drawing.Size(92, 64)
        Me.UiButton8.TabIndex = 7
        Me.UiButton8.Text = "8"
        '
        'UiButton9
        '
        Me.UiButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.UiButton9.Location = New System.Drawing.Point(197, 3)
        Me.UiButton9.Name = "UiButton9"
        Me.UiButton9.Size = New System.Drawing.Size(91, 64)
        Me.UiButton9.TabIndex = 8
        Me.UiButton9.Text = "9"
        '
        'cmb0
        '
        Me.cmb0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb0.Location = New System.Drawing.Point(99, 213)
        Me.cmb0.Name = "cmb0"
        Me.cmb0.Size = New System.Drawing.Size(92, 64)
        Me.cmb0.TabIndex = 9
        Me.cmb0.Text = "0"
        '
        'UiButton1
        '
        Me.UiButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiButton1.Location = New System.Drawing.Point(3, 283)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(90, 64)
        Me.UiButton1.TabIndex = 10
        Me.UiButton1.Text = "Del"
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(780, 501)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanel1
        '
        Me.uiPanel1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(780, 105)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Panel 1"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.txtQtaDaProdurre)
        Me.uiPanel1Container.Controls.Add(Me.Label3)
        Me.uiPanel1Container.Controls.Add(Me.txtQtaGiàProdotta)
        Me.uiPanel1Container.Controls.Add(Me.Label2)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(778, 103)
        Me.uiPanel1Container.TabIndex = 0
        '
        'txtQtaDaProdurre
        '
        Me.txtQtaDaProdurre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtQtaDaProdurre.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtQtaDaProdurre.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtQtaDaProdurre.Enabled = False
        Me.txtQtaDaProdurre.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtaDaProdurre.ForeColor = System.Drawing.Color.Gray
        Me.txtQtaDaProdurre.Location = New System.Drawing.Point(6, 41)
        Me.txtQtaDaProdurre.Name = "txtQtaDaProdurre"
        Me.txtQtaDaProdurre.Size = New System.Drawing.Size(235, 62)
        Me.txtQtaDaProdurre.TabIndex = 8
        Me.txtQtaDaProdurre.TabStop = False
        Me.txtQtaDaProdurre.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(283, 33)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Quantita da produrre"
        '
        'txtQtaGiàProdotta
        '
        Me.txtQtaGiàProdotta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQtaGiàProdotta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtQtaGiàProdotta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtQtaGiàProdotta.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtQtaGiàProdotta.Enabled = False
        Me.txtQtaGiàProdotta.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtaGiàProdotta.ForeColor = System.Drawing.Color.Gray
        Me.txtQtaGiàProdotta.Location = New System.Drawing.Point(529, 41)
        Me.txtQtaGiàProdotta.Name = "txtQtaGiàProdotta"
        Me.txtQtaGiàProdotta.Size = New System.Drawing.Size(235, 62)
        Me.txtQtaGiàProdotta.TabIndex = 6
        Me.txtQtaGiàProdotta.TabStop = False
        Me.txtQtaGiàProdotta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(479, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(289, 33)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Quantita già Prodotta"
        '
        'uiPanel2
        '
        Me.uiPanel2.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel2.InnerContainer = Me.uiPanel2Container
        Me.uiPanel2.Location = New System.Drawing.Point(0, 109)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Size = New System.Drawing.Size(780, 104)
        Me.uiPanel2.TabIndex = 4
        Me.uiPanel2.Text = "Panel 2"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.txtQuantita)
        Me.uiPanel2Container.Controls.Add(Me.Label1)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(778, 102)
        Me.uiPanel2Container.TabIndex = 0
        '
        'txtQuantita
        '
        Me.txtQuantita.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuantita.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantita.Location = New System.Drawing.Point(201, 37)
        Me.txtQuantita.Name = "txtQuantita"
        Me.txtQuantita.Size = New System.Drawing.Size(375, 62)
        Me.txtQuantita.TabIndex = 0
        Me.txtQuantita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(201, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 37)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Quantita Prodotta"
        '
        'uiPanel3
        '
        Me.uiPanel3.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel3.InnerContainer = Me.uiPanel3Container
        Me.uiPanel3.Location = New System.Drawing.Point(0, 217)
        Me.uiPanel3.Name = "uiPanel3"
        Me.uiPanel3.Size = New System.Drawing.Size(780, 138)
        Me.uiPanel3.TabIndex = 4
        Me.uiPanel3.Text = "Panel 3"
        '
        'uiPanel3Container
        '
        Me.uiPanel3Container.Controls.Add(Me.Label5)
        Me.uiPanel3Container.Controls.Add(Me.cmbData)
        Me.uiPanel3Container.Controls.Add(Me.Label4)
        Me.uiPanel3Container.Controls.Add(Me.intSecondi)
        Me.uiPanel3Container.Controls.Add(Me.intMinuti)
        Me.uiPanel3Container.Controls.Add(Me.intOre)
        Me.uiPanel3Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel3Container.Name = "uiPanel3Container"
        Me.uiPanel3Container.Size = New System.Drawing.Size(778, 136)
        Me.uiPanel3Container.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 37)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Data di fine"
        '
        'cmbData
        '
        Me.cmbData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbData.DropDownCalendar.Name = ""
        Me.cmbData.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbData.Location = New System.Drawing.Point(26, 60)
        Me.cmbData.Name = "cmbData"
        Me.cmbData.ReadOnly = True
        Me.cmbData.Size = New System.Drawing.Size(394, 62)
        Me.cmbData.TabIndex = 5
        Me.cmbData.Value = New Date(2011, 11, 24, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(485, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 37)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Ore        minuti"
        '
        'intSecondi
        '
        Me.intSecondi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.intSecondi.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intSecondi.Location = New System.Drawing.Point(616, 60)
        Me.intSecondi.Maximum = 60
        Me.intSecondi.Name = "intSecondi"
        Me.intSecondi.Size = New System.Drawing.Size(108, 62)
        Me.intSecondi.TabIndex = 2
        Me.intSecondi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.intSecondi.Visible = False
        '
        'intMinuti
        '
        Me.intMinuti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.intMinuti.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intMinuti.Location = New System.Drawing.Point(615, 60)
        Me.intMinuti.Maximum = 60
        Me.intMinuti.Name = "intMinuti"
        Me.intMinuti.Size = New System.Drawing.Size(108, 62)
        Me.intMinuti.TabIndex = 1
        Me.intMinuti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'intOre
        '
        Me.intOre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.intOre.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intOre.Location = New System.Drawing.Point(485, 61)
        Me.intOre.Maximum = 24
        Me.intOre.Name = "intOre"
        Me.intOre.Size = New System.Drawing.Size(108, 62)
        Me.intOre.TabIndex = 0
        Me.intOre.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'uiPanel4
        '
        Me.uiPanel4.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel4.InnerContainer = Me.uiPanel4Container
        Me.uiPanel4.Location = New System.Drawing.Point(0, 359)
        Me.uiPanel4.Name = "uiPanel4"
        Me.uiPanel4.Size = New System.Drawing.Size(780, 142)
        Me.uiPanel4.TabIndex = 4
        Me.uiPanel4.Text = "Panel 4"
        '
        'uiPanel4Container
        '
        Me.uiPanel4Container.Controls.Add(Me.TableLayoutPanel1)
        Me.uiPanel4Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel4Container.Name = "uiPanel4Container"
        Me.uiPanel4Container.Size = New System.Drawing.Size(778, 140)
        Me.uiPanel4Container.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(778, 140)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'OK
        '
        Me.OK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(419, 30)
        Me.OK.Margin = New System.Windows.Forms.Padding(30, 30, 30, 100)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(329, 10)
        Me.OK.TabIndex = 6
        Me.OK.TabStop = False
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(30, 30)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(30, 30, 30, 100)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(329, 10)
        Me.Cancel.TabIndex = 5
        Me.Cancel.TabStop = False
        Me.Cancel.Text = "Annulla"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'frmConfermaQta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(1083, 507)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.uiPanel5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfermaQta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conferma Quantità Prodotta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel5.ResumeLayout(False)
        Me.uiPanel5Container.ResumeLayout(False)
        Me.pnlTastierino.ResumeLayout(False)
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        Me.uiPanel1Container.PerformLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        Me.uiPanel2Container.PerformLayout()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel3.ResumeLayout(False)
        Me.uiPanel3Container.ResumeLayout(False)
        Me.uiPanel3Container.PerformLayout()
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel4.ResumeLayout(False)
        Me.uiPanel4Container.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanel1 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents txtQtaDaProdurre As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtQtaGiàProdotta As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uiPanel2 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents txtQuantita As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uiPanel3 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel3Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanel4 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel4Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents intOre As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents intSecondi As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents intMinuti As Janus.Windows.GridEX.EditControls.IntegerUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uiPanel5 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel5Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pnlTastierino As System.Windows.Forms.TableLayoutPanel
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
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UiButton1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRilavorazione
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.Info = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.txtAvviso = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Pulsanti = New Janus.Windows.UI.Dock.UIPanel
        Me.PulsantiContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnAnnulla = New System.Windows.Forms.Button
        Me.btnRilavorazione = New System.Windows.Forms.Button
        Me.btnContinuazione = New System.Windows.Forms.Button
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.Info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Info.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.Pulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pulsanti.SuspendLayout()
        Me.PulsantiContainer.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel0.Id = New System.Guid("8460a8e8-7211-4e3d-a98a-2695116f51fd")
        Me.uiPanel0.StaticGroup = True
        Me.Info.Id = New System.Guid("6142dad3-016c-47d5-8c90-9652be112222")
        Me.uiPanel0.Panels.Add(Me.Info)
        Me.Pulsanti.Id = New System.Guid("093d10c5-478b-4f53-b4e6-463776c8dff6")
        Me.uiPanel0.Panels.Add(Me.Pulsanti)
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        '
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8460a8e8-7211-4e3d-a98a-2695116f51fd"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, Janus.Windows.UI.Dock.PanelDockStyle.Top, True, New System.Drawing.Size(773, 368), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6142dad3-016c-47d5-8c90-9652be112222"), New System.Guid("8460a8e8-7211-4e3d-a98a-2695116f51fd"), 178, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("093d10c5-478b-4f53-b4e6-463776c8dff6"), New System.Guid("8460a8e8-7211-4e3d-a98a-2695116f51fd"), 186, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8460a8e8-7211-4e3d-a98a-2695116f51fd"), Janus.Windows.UI.Dock.PanelGroupStyle.Default, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6142dad3-016c-47d5-8c90-9652be112222"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("093d10c5-478b-4f53-b4e6-463776c8dff6"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(773, 368)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'Info
        '
        Me.Info.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Info.InnerContainer = Me.uiPanel1Container
        Me.Info.Location = New System.Drawing.Point(0, 0)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(773, 178)
        Me.Info.TabIndex = 4
        Me.Info.Text = "Info"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.txtAvviso)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(771, 176)
        Me.uiPanel1Container.TabIndex = 0
        '
        'txtAvviso
        '
        Me.txtAvviso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAvviso.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAvviso.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAvviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAvviso.Enabled = False
        Me.txtAvviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvviso.ForeColor = System.Drawing.Color.Gray
        Me.txtAvviso.Location = New System.Drawing.Point(0, 0)
        Me.txtAvviso.Margin = New System.Windows.Forms.Padding(50)
        Me.txtAvviso.Multiline = True
        Me.txtAvviso.Name = "txtAvviso"
        Me.txtAvviso.Size = New System.Drawing.Size(771, 176)
        Me.txtAvviso.TabIndex = 9
        Me.txtAvviso.TabStop = False
        Me.txtAvviso.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Pulsanti
        '
        Me.Pulsanti.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Pulsanti.InnerContainer = Me.PulsantiContainer
        Me.Pulsanti.Location = New System.Drawing.Point(0, 182)
        Me.Pulsanti.Name = "Pulsanti"
        Me.Pulsanti.Size = New System.Drawing.Size(773, 186)
        Me.Pulsanti.TabIndex = 4
        Me.Pulsanti.Text = "Panel 2"
        '
        'PulsantiContainer
        '
        Me.PulsantiContainer.Controls.Add(Me.TableLayoutPanel1)
        Me.PulsantiContainer.Location = New System.Drawing.Point(1, 1)
        Me.PulsantiContainer.Name = "PulsantiContainer"
        Me.PulsantiContainer.Size = New System.Drawing.Size(771, 184)
        Me.PulsantiContainer.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnAnnulla, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRilavorazione, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnContinuazione, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(771, 184)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.Location = New System.Drawing.Point(546, 30)
        Me.btnAnnulla.Margin = New System.Windows.Forms.Padding(30)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(195, 124)
        Me.btnAnnulla.TabIndex = 7
        Me.btnAnnulla.TabStop = False
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnRilavorazione
        '
        Me.btnRilavorazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRilavorazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRilavorazione.Location = New System.Drawing.Point(284, 30)
        Me.btnRilavorazione.Margin = New System.Windows.Forms.Padding(30)
        Me.btnRilavorazione.Name = "btnRilavorazione"
        Me.btnRilavorazione.Size = New System.Drawing.Size(202, 124)
        Me.btnRilavorazione.TabIndex = 6
        Me.btnRilavorazione.TabStop = False
        Me.btnRilavorazione.Text = "Rilavora"
        '
        'btnContinuazione
        '
        Me.btnContinuazione.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnContinuazione.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnContinuazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinuazione.Location = New System.Drawing.Point(30, 30)
        Me.btnContinuazione.Margin = New System.Windows.Forms.Padding(30)
        Me.btnContinuazione.Name = "btnContinuazione"
        Me.btnContinuazione.Size = New System.Drawing.Size(194, 124)
        Me.btnContinuazione.TabIndex = 5
        Me.btnContinuazione.TabStop = False
        Me.btnContinuazione.Text = "Continua"
        '
        'frmRilavorazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 374)
        Me.ControlBox = False
        Me.Controls.Add(Me.uiPanel0)
        Me.MinimizeBox = False
        Me.Name = "frmRilavorazione"
        Me.Text = "Tipo RAPPORTINO"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.Info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Info.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        Me.uiPanel1Container.PerformLayout()
        CType(Me.Pulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pulsanti.ResumeLayout(False)
        Me.PulsantiContainer.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents Info As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Pulsanti As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents PulsantiContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    Friend WithEvents btnRilavorazione As System.Windows.Forms.Button
    Friend WithEvents btnContinuazione As System.Windows.Forms.Button
    Friend WithEvents txtAvviso As Janus.Windows.GridEX.EditControls.EditBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRapportino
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Ok_Lavorazione = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtCodiceCliente = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDesCliente = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNumeroRiga = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNumeroOrdine = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtDescrizione = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtCodiceArticolo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtTipo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtLavorazione = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.dtaA = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtaDa = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.txtIDRapportino = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.lblLavorazione = New System.Windows.Forms.Label()
        Me.lblMacchina = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Ok_Lavorazione, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(15, 394)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1056, 184)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Ok_Lavorazione
        '
        Me.Ok_Lavorazione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ok_Lavorazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok_Lavorazione.Location = New System.Drawing.Point(398, 50)
        Me.Ok_Lavorazione.Margin = New System.Windows.Forms.Padding(50)
        Me.Ok_Lavorazione.Name = "Ok_Lavorazione"
        Me.Ok_Lavorazione.Size = New System.Drawing.Size(259, 84)
        Me.Ok_Lavorazione.TabIndex = 2
        Me.Ok_Lavorazione.TabStop = False
        Me.Ok_Lavorazione.Text = "Salva Lavorazione"
        Me.Ok_Lavorazione.Visible = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(50, 50)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(50)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(248, 84)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.TabStop = False
        Me.OK_Button.Text = "Salva rapportino"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(757, 50)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(50)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(249, 84)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.TabStop = False
        Me.Cancel_Button.Text = "Annulla"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtCodiceCliente)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtDesCliente)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtNumeroRiga)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtNumeroOrdine)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1059, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ordine"
        '
        'txtCodiceCliente
        '
        Me.txtCodiceCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodiceCliente.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtCodiceCliente.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCodiceCliente.Enabled = False
        Me.txtCodiceCliente.Location = New System.Drawing.Point(911, 20)
        Me.txtCodiceCliente.Name = "txtCodiceCliente"
        Me.txtCodiceCliente.Size = New System.Drawing.Size(135, 29)
        Me.txtCodiceCliente.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(776, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Codice Cliente:"
        '
        'txtDesCliente
        '
        Me.txtDesCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDesCliente.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtDesCliente.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDesCliente.Enabled = False
        Me.txtDesCliente.Location = New System.Drawing.Point(155, 55)
        Me.txtDesCliente.Name = "txtDesCliente"
        Me.txtDesCliente.Size = New System.Drawing.Size(891, 29)
        Me.txtDesCliente.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 24)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Cliente:"
        '
        'txtNumeroRiga
        '
        Me.txtNumeroRiga.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNumeroRiga.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtNumeroRiga.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNumeroRiga.Enabled = False
        Me.txtNumeroRiga.Location = New System.Drawing.Point(420, 20)
        Me.txtNumeroRiga.Name = "txtNumeroRiga"
        Me.txtNumeroRiga.Size = New System.Drawing.Size(351, 29)
        Me.txtNumeroRiga.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(295, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Numero Riga:"
        '
        'txtNumeroOrdine
        '
        Me.txtNumeroOrdine.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtNumeroOrdine.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNumeroOrdine.Enabled = False
        Me.txtNumeroOrdine.Location = New System.Drawing.Point(155, 20)
        Me.txtNumeroOrdine.Name = "txtNumeroOrdine"
        Me.txtNumeroOrdine.Size = New System.Drawing.Size(135, 29)
        Me.txtNumeroOrdine.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Numero Ordine:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtDescrizione)
        Me.GroupBox2.Controls.Add(Me.txtCodiceArticolo)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1059, 100)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Articolo"
        '
        'txtDescrizione
        '
        Me.txtDescrizione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescrizione.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtDescrizione.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDescrizione.Enabled = False
        Me.txtDescrizione.Location = New System.Drawing.Point(130, 60)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Size = New System.Drawing.Size(921, 29)
        Me.txtDescrizione.TabIndex = 4
        '
        'txtCodiceArticolo
        '
        Me.txtCodiceArticolo.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtCodiceArticolo.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCodiceArticolo.Enabled = False
        Me.txtCodiceArticolo.Location = New System.Drawing.Point(130, 25)
        Me.txtCodiceArticolo.Name = "txtCodiceArticolo"
        Me.txtCodiceArticolo.Size = New System.Drawing.Size(135, 29)
        Me.txtCodiceArticolo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Descrizione:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Codice"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.txtTipo)
        Me.GroupBox3.Controls.Add(Me.txtLavorazione)
        Me.GroupBox3.Controls.Add(Me.dtaA)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.dtaDa)
        Me.GroupBox3.Controls.Add(Me.txtIDRapportino)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1059, 84)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Attività (lasciando vuote le date verranno automaticamente impostate)"
        '
        'txtTipo
        '
        Me.txtTipo.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtTipo.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTipo.Enabled = False
        Me.txtTipo.Location = New System.Drawing.Point(550, 40)
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(55, 29)
        Me.txtTipo.TabIndex = 6
        Me.txtTipo.TabStop = False
        Me.txtTipo.Visible = False
        '
        'txtLavorazione
        '
        Me.txtLavorazione.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtLavorazione.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtLavorazione.Enabled = False
        Me.txtLavorazione.Location = New System.Drawing.Point(485, 40)
        Me.txtLavorazione.Name = "txtLavorazione"
        Me.txtLavorazione.Size = New System.Drawing.Size(55, 29)
        Me.txtLavorazione.TabIndex = 5
        Me.txtLavorazione.TabStop = False
        Me.txtLavorazione.Visible = False
        '
        'dtaA
        '
        Me.dtaA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtaA.Checked = False
        Me.dtaA.DateFormat = Janus.Windows.CalendarCombo.DateFormat.Dayname
        Me.dtaA.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtaA.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.dtaA.DropDownCalendar.Name = ""
        Me.dtaA.Enabled = False
        Me.dtaA.Location = New System.Drawing.Point(771, 40)
        Me.dtaA.Name = "dtaA"
        Me.dtaA.Nullable = True
        Me.dtaA.ShowCheckBox = True
        Me.dtaA.ShowNullButton = True
        Me.dtaA.Size = New System.Drawing.Size(240, 29)
        Me.dtaA.TabIndex = 4
        Me.dtaA.TodayButtonText = "Oggi"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(671, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 24)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Data Fine:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 24)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Data inizio:"
        '
        'dtaDa
        '
        Me.dtaDa.Checked = False
        Me.dtaDa.DateFormat = Janus.Windows.CalendarCombo.DateFormat.Dayname
        Me.dtaDa.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtaDa.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.dtaDa.DropDownCalendar.Name = ""
        Me.dtaDa.Enabled = False
        Me.dtaDa.Location = New System.Drawing.Point(155, 40)
        Me.dtaDa.Name = "dtaDa"
        Me.dtaDa.Nullable = True
        Me.dtaDa.ShowCheckBox = True
        Me.dtaDa.ShowNullButton = True
        Me.dtaDa.Size = New System.Drawing.Size(235, 29)
        Me.dtaDa.TabIndex = 1
        Me.dtaDa.TodayButtonText = "Oggi"
        '
        'txtIDRapportino
        '
        Me.txtIDRapportino.DisabledBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtIDRapportino.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtIDRapportino.Enabled = False
        Me.txtIDRapportino.Location = New System.Drawing.Point(395, 40)
        Me.txtIDRapportino.Name = "txtIDRapportino"
        Me.txtIDRapportino.Size = New System.Drawing.Size(55, 29)
        Me.txtIDRapportino.TabIndex = 0
        Me.txtIDRapportino.TabStop = False
        Me.txtIDRapportino.Visible = False
        '
        'lblLavorazione
        '
        Me.lblLavorazione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLavorazione.BackColor = System.Drawing.Color.Navy
        Me.lblLavorazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLavorazione.ForeColor = System.Drawing.Color.White
        Me.lblLavorazione.Location = New System.Drawing.Point(15, 350)
        Me.lblLavorazione.Name = "lblLavorazione"
        Me.lblLavorazione.Size = New System.Drawing.Size(1054, 55)
        Me.lblLavorazione.TabIndex = 4
        Me.lblLavorazione.Text = "Label9"
        Me.lblLavorazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMacchina
        '
        Me.lblMacchina.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMacchina.BackColor = System.Drawing.Color.Navy
        Me.lblMacchina.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacchina.ForeColor = System.Drawing.Color.White
        Me.lblMacchina.Location = New System.Drawing.Point(10, 5)
        Me.lblMacchina.Name = "lblMacchina"
        Me.lblMacchina.Size = New System.Drawing.Size(1054, 55)
        Me.lblMacchina.TabIndex = 5
        Me.lblMacchina.Text = "Label9"
        Me.lblMacchina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRapportino
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1079, 582)
        Me.Controls.Add(Me.lblMacchina)
        Me.Controls.Add(Me.lblLavorazione)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRapportino"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crea / Chiude Rapportino"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtaDa As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtIDRapportino As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents dtaA As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtNumeroRiga As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroOrdine As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDescrizione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCodiceArticolo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCodiceCliente As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDesCliente As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Ok_Lavorazione As System.Windows.Forms.Button
    Friend WithEvents txtLavorazione As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblLavorazione As System.Windows.Forms.Label
    Friend WithEvents txtTipo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblMacchina As System.Windows.Forms.Label

End Class

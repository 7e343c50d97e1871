<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
		Me.components = New System.ComponentModel.Container()
		Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.GridEX1 = New Janus.Windows.GridEX.GridEX()
		Me.LavorazioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Produzione = New Timeline2.Produzione()
		Me.txtCodiceRiga = New Janus.Windows.GridEX.EditControls.EditBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cmdCambiaVisualizzazione = New Janus.Windows.EditControls.UIButton()
		Me.creaLavorazione = New Janus.Windows.EditControls.UIButton()
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.btnManutenzione = New Janus.Windows.EditControls.UIButton()
		Me.tmrCheckManutenzione = New System.Windows.Forms.Timer(Me.components)
		Me.tmrBlinkManutenzione = New System.Windows.Forms.Timer(Me.components)
		Me.btnNote = New Janus.Windows.EditControls.UIButton()
		Me.cmdEsci = New Janus.Windows.EditControls.UIButton()
		CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LavorazioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Produzione, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GridEX1
		'
		Me.GridEX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.GridEX1.DataSource = Me.LavorazioniBindingSource
		GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
		Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
		Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridEX1.GroupByBoxVisible = False
		Me.GridEX1.GroupRowFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridEX1.Location = New System.Drawing.Point(5, 45)
		Me.GridEX1.Name = "GridEX1"
		Me.GridEX1.RowFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridEX1.ScrollBarWidth = 50
		Me.GridEX1.Size = New System.Drawing.Size(1090, 260)
		Me.GridEX1.TabIndex = 1
		'
		'LavorazioniBindingSource
		'
		Me.LavorazioniBindingSource.DataSource = Me.Produzione
		Me.LavorazioniBindingSource.Position = 0
		'
		'Produzione
		'
		Me.Produzione.DataSetName = "Produzione"
		Me.Produzione.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'txtCodiceRiga
		'
		Me.txtCodiceRiga.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodiceRiga.Location = New System.Drawing.Point(290, 5)
		Me.txtCodiceRiga.Name = "txtCodiceRiga"
		Me.txtCodiceRiga.Size = New System.Drawing.Size(805, 29)
		Me.txtCodiceRiga.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(10, 5)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(279, 24)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Identificatore Riga di produzione"
		'
		'cmdCambiaVisualizzazione
		'
		Me.cmdCambiaVisualizzazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdCambiaVisualizzazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
		Me.cmdCambiaVisualizzazione.Location = New System.Drawing.Point(765, 315)
		Me.cmdCambiaVisualizzazione.Name = "cmdCambiaVisualizzazione"
		Me.cmdCambiaVisualizzazione.Size = New System.Drawing.Size(160, 125)
		Me.cmdCambiaVisualizzazione.TabIndex = 2
		Me.cmdCambiaVisualizzazione.TabStop = False
		Me.cmdCambiaVisualizzazione.Text = "Continua -->"
		'
		'creaLavorazione
		'
		Me.creaLavorazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.creaLavorazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.creaLavorazione.Location = New System.Drawing.Point(5, 315)
		Me.creaLavorazione.Name = "creaLavorazione"
		Me.creaLavorazione.Size = New System.Drawing.Size(160, 125)
		Me.creaLavorazione.TabIndex = 4
		Me.creaLavorazione.TabStop = False
		Me.creaLavorazione.Text = "Crea Nuova Lavorazione"
		'
		'Timer1
		'
		Me.Timer1.Interval = 1000
		'
		'btnManutenzione
		'
		Me.btnManutenzione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnManutenzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnManutenzione.Location = New System.Drawing.Point(345, 315)
		Me.btnManutenzione.Name = "btnManutenzione"
		Me.btnManutenzione.Size = New System.Drawing.Size(410, 125)
		Me.btnManutenzione.TabIndex = 5
		Me.btnManutenzione.TabStop = False
		Me.btnManutenzione.Text = "Controlla Manutenzioni"
		Me.btnManutenzione.UseThemes = False
		'
		'tmrCheckManutenzione
		'
		Me.tmrCheckManutenzione.Interval = 10000
		'
		'tmrBlinkManutenzione
		'
		Me.tmrBlinkManutenzione.Interval = 1000
		'
		'btnNote
		'
		Me.btnNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNote.Location = New System.Drawing.Point(175, 315)
		Me.btnNote.Name = "btnNote"
		Me.btnNote.Size = New System.Drawing.Size(160, 125)
		Me.btnNote.TabIndex = 6
		Me.btnNote.TabStop = False
		Me.btnNote.Text = "Note"
		'
		'cmdEsci
		'
		Me.cmdEsci.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
		Me.cmdEsci.Location = New System.Drawing.Point(935, 315)
		Me.cmdEsci.Name = "cmdEsci"
		Me.cmdEsci.Size = New System.Drawing.Size(160, 125)
		Me.cmdEsci.TabIndex = 7
		Me.cmdEsci.TabStop = False
		Me.cmdEsci.Text = "Esci"
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1098, 455)
		Me.Controls.Add(Me.cmdEsci)
		Me.Controls.Add(Me.btnNote)
		Me.Controls.Add(Me.btnManutenzione)
		Me.Controls.Add(Me.creaLavorazione)
		Me.Controls.Add(Me.cmdCambiaVisualizzazione)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtCodiceRiga)
		Me.Controls.Add(Me.GridEX1)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmMain"
		Me.Text = "Principale"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LavorazioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Produzione, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
  Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
	Friend WithEvents LavorazioniBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents Produzione As Timeline2.Produzione
	Friend WithEvents txtCodiceRiga As Janus.Windows.GridEX.EditControls.EditBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents cmdCambiaVisualizzazione As Janus.Windows.EditControls.UIButton
  Friend WithEvents creaLavorazione As Janus.Windows.EditControls.UIButton
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents btnManutenzione As Janus.Windows.EditControls.UIButton
  Friend WithEvents tmrCheckManutenzione As System.Windows.Forms.Timer
  Friend WithEvents tmrBlinkManutenzione As System.Windows.Forms.Timer
  Friend WithEvents btnNote As Janus.Windows.EditControls.UIButton
	Friend WithEvents cmdEsci As Janus.Windows.EditControls.UIButton

End Class

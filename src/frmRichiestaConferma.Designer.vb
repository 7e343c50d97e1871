<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRichiestaConferma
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
        Me.lblDomanda = New System.Windows.Forms.Label()
        Me.lstRapportini = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Si_Button = New System.Windows.Forms.Button()
        Me.No_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDomanda
        '
        Me.lblDomanda.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomanda.Location = New System.Drawing.Point(0, 0)
        Me.lblDomanda.Name = "lblDomanda"
        Me.lblDomanda.Size = New System.Drawing.Size(700, 100)
        Me.lblDomanda.TabIndex = 0
        Me.lblDomanda.Text = "Ci sono più rapportini aperti per lo stesso articolo e la stessa lavorazione." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chiuderli insieme come MULTI LAVORO?"
        Me.lblDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstRapportini
        '
        Me.lstRapportini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRapportini.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRapportini.IntegralHeight = False
        Me.lstRapportini.Location = New System.Drawing.Point(0, 100)
        Me.lstRapportini.Name = "lstRapportini"
        Me.lstRapportini.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstRapportini.Size = New System.Drawing.Size(700, 200)
        Me.lstRapportini.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Si_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.No_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 300)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 160)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Si_Button
        '
        Me.Si_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Si_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Si_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Si_Button.Margin = New System.Windows.Forms.Padding(20)
        Me.Si_Button.Name = "Si_Button"
        Me.Si_Button.TabIndex = 0
        Me.Si_Button.Text = "Sì"
        '
        'No_Button
        '
        Me.No_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.No_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.No_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No_Button.Margin = New System.Windows.Forms.Padding(20)
        Me.No_Button.Name = "No_Button"
        Me.No_Button.TabIndex = 1
        Me.No_Button.Text = "No"
        '
        'frmRichiestaConferma
        '
        Me.AcceptButton = Me.Si_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.No_Button
        Me.ClientSize = New System.Drawing.Size(700, 460)
        Me.Controls.Add(Me.lstRapportini)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lblDomanda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRichiestaConferma"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi Lavoro"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDomanda As System.Windows.Forms.Label
    Friend WithEvents lstRapportini As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Si_Button As System.Windows.Forms.Button
    Friend WithEvents No_Button As System.Windows.Forms.Button

End Class

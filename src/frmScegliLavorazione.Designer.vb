<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScegliLavorazione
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
        Me.btnLavorazione16 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione12 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione8 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione15 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione11 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione7 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione14 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione10 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione6 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione13 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione9 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione3 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione2 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione1 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione4 = New Janus.Windows.EditControls.UIButton()
        Me.btnLavorazione5 = New Janus.Windows.EditControls.UIButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione16, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione12, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione8, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione15, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione11, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione7, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione14, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione10, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione13, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLavorazione5, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(545, 267)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnLavorazione16
        '
        Me.btnLavorazione16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione16.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione16.Location = New System.Drawing.Point(411, 186)
        Me.btnLavorazione16.Name = "btnLavorazione16"
        Me.btnLavorazione16.Size = New System.Drawing.Size(131, 55)
        Me.btnLavorazione16.TabIndex = 16
        Me.btnLavorazione16.Text = "UiButton12"
        '
        'btnLavorazione12
        '
        Me.btnLavorazione12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione12.Location = New System.Drawing.Point(275, 186)
        Me.btnLavorazione12.Name = "btnLavorazione12"
        Me.btnLavorazione12.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione12.TabIndex = 15
        Me.btnLavorazione12.Text = "UiButton11"
        '
        'btnLavorazione8
        '
        Me.btnLavorazione8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione8.Location = New System.Drawing.Point(139, 186)
        Me.btnLavorazione8.Name = "btnLavorazione8"
        Me.btnLavorazione8.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione8.TabIndex = 14
        Me.btnLavorazione8.Text = "UiButton10"
        '
        'btnLavorazione15
        '
        Me.btnLavorazione15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione15.Location = New System.Drawing.Point(411, 125)
        Me.btnLavorazione15.Name = "btnLavorazione15"
        Me.btnLavorazione15.Size = New System.Drawing.Size(131, 55)
        Me.btnLavorazione15.TabIndex = 13
        Me.btnLavorazione15.Text = "UiButton9"
        '
        'btnLavorazione11
        '
        Me.btnLavorazione11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione11.Location = New System.Drawing.Point(275, 125)
        Me.btnLavorazione11.Name = "btnLavorazione11"
        Me.btnLavorazione11.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione11.TabIndex = 12
        Me.btnLavorazione11.Text = "UiButton8"
        '
        'btnLavorazione7
        '
        Me.btnLavorazione7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione7.Location = New System.Drawing.Point(139, 125)
        Me.btnLavorazione7.Name = "btnLavorazione7"
        Me.btnLavorazione7.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione7.TabIndex = 11
        Me.btnLavorazione7.Text = "UiButton7"
        '
        'btnLavorazione14
        '
        Me.btnLavorazione14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione14.Location = New System.Drawing.Point(411, 64)
        Me.btnLavorazione14.Name = "btnLavorazione14"
        Me.btnLavorazione14.Size = New System.Drawing.Size(131, 55)
        Me.btnLavorazione14.TabIndex = 10
        Me.btnLavorazione14.Text = "UiButton6"
        '
        'btnLavorazione10
        '
        Me.btnLavorazione10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione10.Location = New System.Drawing.Point(275, 64)
        Me.btnLavorazione10.Name = "btnLavorazione10"
        Me.btnLavorazione10.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione10.TabIndex = 9
        Me.btnLavorazione10.Text = "UiButton5"
        '
        'btnLavorazione6
        '
        Me.btnLavorazione6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione6.Location = New System.Drawing.Point(139, 64)
        Me.btnLavorazione6.Name = "btnLavorazione6"
        Me.btnLavorazione6.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione6.TabIndex = 8
        Me.btnLavorazione6.Text = "UiButton4"
        '
        'btnLavorazione13
        '
        Me.btnLavorazione13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione13.Location = New System.Drawing.Point(411, 3)
        Me.btnLavorazione13.Name = "btnLavorazione13"
        Me.btnLavorazione13.Size = New System.Drawing.Size(131, 55)
        Me.btnLavorazione13.TabIndex = 7
        Me.btnLavorazione13.Text = "UiButton3"
        '
        'btnLavorazione9
        '
        Me.btnLavorazione9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione9.Location = New System.Drawing.Point(275, 3)
        Me.btnLavorazione9.Name = "btnLavorazione9"
        Me.btnLavorazione9.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione9.TabIndex = 6
        Me.btnLavorazione9.Text = "UiButton2"
        '
        'btnLavorazione3
        '
        Me.btnLavorazione3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione3.Location = New System.Drawing.Point(3, 125)
        Me.btnLavorazione3.Name = "btnLavorazione3"
        Me.btnLavorazione3.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione3.TabIndex = 2
        Me.btnLavorazione3.Text = "UiButton3"
        '
        'btnLavorazione2
        '
        Me.btnLavorazione2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione2.Location = New System.Drawing.Point(3, 64)
        Me.btnLavorazione2.Name = "btnLavorazione2"
        Me.btnLavorazione2.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione2.TabIndex = 1
        Me.btnLavorazione2.Text = "UiButton2"
        '
        'btnLavorazione1
        '
        Me.btnLavorazione1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione1.Location = New System.Drawing.Point(3, 3)
        Me.btnLavorazione1.Name = "btnLavorazione1"
        Me.btnLavorazione1.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione1.TabIndex = 0
        Me.btnLavorazione1.Text = "UiButton1"
        '
        'btnLavorazione4
        '
        Me.btnLavorazione4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione4.Location = New System.Drawing.Point(3, 186)
        Me.btnLavorazione4.Name = "btnLavorazione4"
        Me.btnLavorazione4.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione4.TabIndex = 4
        Me.btnLavorazione4.Text = "UiButton3"
        '
        'btnLavorazione5
        '
        Me.btnLavorazione5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLavorazione5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLavorazione5.Location = New System.Drawing.Point(139, 3)
        Me.btnLavorazione5.Name = "btnLavorazione5"
        Me.btnLavorazione5.Size = New System.Drawing.Size(130, 55)
        Me.btnLavorazione5.TabIndex = 5
        Me.btnLavorazione5.Text = "UiButton1"
        '
        'frmScegliLavorazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 267)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmScegliLavorazione"
        Me.Text = "Scegli Lavorazione"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnLavorazione1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione3 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione2 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione4 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione5 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione16 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione12 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione8 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione15 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione11 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione7 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione14 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione10 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione6 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione13 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnLavorazione9 As Janus.Windows.EditControls.UIButton
End Class

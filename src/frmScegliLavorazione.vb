' A chooser form that shows up to sixteen buttons laid out in four columns of four, each column
' filled from one pair of parallel code and description lists. The constructor fills the columns
' left to right with AbilitaTasti and collapses to zero width every column after the first missing
' code list. Each button carries its code in Tag, and clicking one copies that code into
' mLavorazione and closes the form. The caller reads Lavorazione once the form has closed, and
' gets an empty string if it closed without a click.
Imports System.Windows.Forms

Public Class frmScegliLavorazione

    ''' <summary>
    ''' Holds the code of the clicked button. The constructor sets it to "" so that closing without
    ''' a click still yields a string rather than Nothing.
    ''' </summary>
    Private mLavorazione As String

    ''' <summary>
    ''' Declared without an As clause, so the property is typed Object even though it always returns
    ''' the String in mLavorazione.
    ''' </summary>
    Public ReadOnly Property Lavorazione
        Get
            Return mLavorazione
        End Get
    End Property

    ''' <summary>
    ''' Cod1 is used without a check, so it must not be Nothing. Each Des list must have at least as
    ''' many entries as its Cod list. The checks are nested, so Cod3 is looked at only when Cod2 is
    ''' present. For example, with Cod2 given and Cod3 Nothing, columns 2 and 3 are hidden and Cod4
    ''' is ignored even if it is filled.
    ''' </summary>
    Public Sub New(ByRef Cod1 As List(Of String), ByRef Des1 As List(Of String), _
                   ByRef Cod2 As List(Of String), ByRef Des2 As List(Of String), _
                   ByRef Cod3 As List(Of String), ByRef Des3 As List(Of String), _
                   ByRef Cod4 As List(Of String), ByRef Des4 As List(Of String))
        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        mLavorazione = ""

        AbilitaTasti(Cod1, Des1, btnLavorazione1, btnLavorazione2, btnLavorazione3, btnLavorazione4)
        If Cod2 IsNot Nothing Then
            AbilitaTasti(Cod2, Des2, btnLavorazione5, btnLavorazione6, btnLavorazione7, btnLavorazione8)
            If Cod3 IsNot Nothing Then
                AbilitaTasti(Cod3, Des3, btnLavorazione9, btnLavorazione10, btnLavorazione11, btnLavorazione12)
                If Cod4 IsNot Nothing Then
                    AbilitaTasti(Cod4, Des4, btnLavorazione13, btnLavorazione14, btnLavorazione15, btnLavorazione16)
                Else
                    ' Switching to Absolute with width 0 collapses the column, so its hidden
                    ' buttons take up no space in TableLayoutPanel1.
                    TableLayoutPanel1.ColumnStyles(3).SizeType = Windows.Forms.SizeType.Absolute
                    TableLayoutPanel1.ColumnStyles(3).Width = 0
                End If
            Else
                TableLayoutPanel1.ColumnStyles(2).SizeType = Windows.Forms.SizeType.Absolute
                TableLayoutPanel1.ColumnStyles(2).Width = 0
                TableLayoutPanel1.ColumnStyles(3).SizeType = Windows.Forms.SizeType.Absolute
                TableLayoutPanel1.ColumnStyles(3).Width = 0
            End If
        Else
            ' Cod2 missing means only the first column is shown, so column indexes 1 to 3 are all
            ' collapsed.
            TableLayoutPanel1.ColumnStyles(1).SizeType = Windows.Forms.SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(1).Width = 0
            TableLayoutPanel1.ColumnStyles(2).SizeType = Windows.Forms.SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(2).Width = 0
            TableLayoutPanel1.ColumnStyles(3).SizeType = Windows.Forms.SizeType.Absolute
            TableLayoutPanel1.ColumnStyles(3).Width = 0
        End If
    End Sub

    ''' <summary>
    ''' Shows the first N of the four buttons, where N is cod.Count, and hides the rest. Each shown
    ''' button gets its code in Tag and its label in Text from the same index in cod and des. A
    ''' count of 0 or above 4 matches no Case, so the buttons keep their designer settings. A des
    ''' list shorter than cod makes the indexing throw.
    ''' </summary>
    Private Sub AbilitaTasti(ByRef cod As List(Of String), ByRef des As List(Of String), _
                             ByRef btn1 As Janus.Windows.EditControls.UIButton, _
                             ByRef btn2 As Janus.Windows.EditControls.UIButton, _
                             ByRef btn3 As Janus.Windows.EditControls.UIButton, _
                             ByRef btn4 As Janus.Windows.EditControls.UIButton)
        ' For example, a count of 2 shows btn1 with cod(0)/des(0) and btn2 with cod(1)/des(1), and
        ' hides btn3 and btn4.
        Select Case cod.Count
            Case 1
                btn1.Tag = cod(0)
                btn1.Text = des(0)
                btn1.Visible = True
                btn2.Visible = False
                btn3.Visible = False
                btn4.Visible = False
            Case 2
                btn1.Tag = cod(0)
                btn1.Text = des(0)
                btn1.Visible = True
                btn2.Tag = cod(1)
                btn2.Text = des(1)
                btn2.Visible = True
                btn3.Visible = False
                btn4.Visible = False
            Case 3
                btn1.Tag = cod(0)
                btn1.Text = des(0)
                btn1.Visible = True
                btn2.Tag = cod(1)
                btn2.Text = des(1)
                btn2.Visible = True
                btn3.Tag = cod(2)
                btn3.Text = des(2)
                btn3.Visible = True
                btn4.Visible = False
            Case 4
                btn1.Tag = cod(0)
                btn1.Text = des(0)
                btn1.Visible = True
                btn2.Tag = cod(1)
                btn2.Text = des(1)
                btn2.Visible = True
                btn3.Tag = cod(2)
                btn3.Text = des(2)
                btn3.Visible = True
                btn4.Tag = cod(3)
                btn4.Text = des(3)
                btn4.Visible = True
        End Select
    End Sub


    ''' <summary>
    ''' Tag is an Object and is converted implicitly to String here. Closing right after the
    ''' assignment is what ends the choice, and all sixteen handlers below follow this same pattern.
    ''' </summary>
    Private Sub btnLavorazione1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione1.Click
        mLavorazione = btnLavorazione1.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione2.Click
        mLavorazione = btnLavorazione2.Tag
        Me.Close()
    End Sub


    Private Sub btnLavorazione3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione3.Click
        mLavorazione = btnLavorazione3.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione4.Click
        mLavorazione = btnLavorazione4.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione5.Click
        mLavorazione = btnLavorazione5.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione6.Click
        mLavorazione = btnLavorazione6.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione7.Click
        mLavorazione = btnLavorazione7.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione8.Click
        mLavorazione = btnLavorazione8.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione9.Click
        mLavorazione = btnLavorazione9.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione10.Click
        mLavorazione = btnLavorazione10.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione11.Click
        mLavorazione = btnLavorazione11.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione12.Click
        mLavorazione = btnLavorazione12.Tag
        Me.Close()
    End Sub

    ''' <summary>
    ''' Buttons 13 to 16 make up the fourth column, and they are filled only when Cod2, Cod3 and
    ''' Cod4 are all present.
    ''' </summary>
    Private Sub btnLavorazione13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione13.Click
        mLavorazione = btnLavorazione13.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione14.Click
        mLavorazione = btnLavorazione14.Tag
        Me.Close()
    End Sub

    Private Sub btnLavorazione15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione15.Click
        mLavorazione = btnLavorazione15.Tag
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button 16 only becomes visible when Cod4 holds exactly four entries. Otherwise it keeps its
    ''' designer state or is hidden.
    ''' </summary>
    Private Sub btnLavorazione16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLavorazione16.Click
        mLavorazione = btnLavorazione16.Tag
        Me.Close()
    End Sub

End Class

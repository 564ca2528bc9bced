' Builds the program's main form, declares its license state and analysis arrays, and on
' construction loads two database tables before the form can be shown. The constructor runs
' InitializeComponent first, then FollowAddNew on KounyuBindingSource, then fills numbers4 and
' after it kounyu. If either fill throws, a message names the file and End stops the program, so a
' constructed form always has both tables loaded. The Shared license fields hold one value for the
' whole program rather than one per form.
Imports System.Math

Partial Public Class N4Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before the constructor body, so this instance already exists when New
    ''' starts.
    ''' </summary>
    Dim N4LIB As New N4_Lib.N4LIB

    Dim flagProbation As Boolean = True                         'True:試用バージョン　False:正規購入バージョン

    ''' <summary>
    ''' ライセンス関連の値。N4Regist からも N4Main.X として読み書きされる。
    ''' </summary>
    Friend Shared NetBIOSName As String = ""
    Friend Shared UserName As String = ""
    Friend Shared UserEMail As String = ""
    Friend Shared UserLisenceKey As String = ""
    ''' <summary>
    ''' These have no initializer, so they read 0 and False until assigned. The strings above start
    ''' as empty strings rather than Nothing.
    ''' </summary>
    Friend Shared RemainDays As Integer
    Friend Shared ServerFlag As Boolean

    ''' <summary>
    ''' Ten letters, indexed 0 to 9, the same count as Group_A, Group_B, the first dimension of
    ''' Weight and the GroupA to GroupJ columns.
    ''' </summary>
    Dim Rank_Letters() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J"}
    ''' <summary>
    ''' A VB bound of 100 gives 101 elements, indexes 0 to 100.
    ''' </summary>
    Dim Atari_Board_A(100) As Short
    Dim Atari_Board_B(100) As Short
    ''' <summary>
    ''' A bound of 9 gives ten elements, 0 to 9, one per letter in Rank_Letters.
    ''' </summary>
    Dim Group_A(9) As Short
    Dim Group_B(9) As Short
    ''' <summary>
    ''' Four elements, indexes 0 to 3.
    ''' </summary>
    Dim Pro_Number(3) As Short
    ''' <summary>
    ''' Ten rows by two columns: index (i, 0) or (i, 1) with i from 0 to 9.
    ''' </summary>
    Dim Weight(9, 1) As Short

    ''' <summary>
    ''' WithEvents fields are Nothing until assigned. Assigning one attaches any handlers declared
    ''' with Handles for it.
    ''' </summary>
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents gbPrimaryNum As FENVEVO.MyGroupBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents MyGroupBox3 As FENVEVO.MyGroupBox
    Friend WithEvents GroupBox3 As FENVEVO.MyGroupBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As FENVEVO.MyGroupBox
    Friend WithEvents GroupBox1 As FENVEVO.MyGroupBox
    Friend WithEvents GroupBox5 As FENVEVO.MyGroupBox
    Friend WithEvents GroupBox6 As FENVEVO.MyGroupBox
    Friend WithEvents tsmLisenceTransfer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Columns declared below this grid are only fields here; which grid or column holds which data
    ''' is set where they are created.
    ''' </summary>
    Friend WithEvents dgvAnaly As System.Windows.Forms.DataGridView
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents times As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents odd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents douban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Fills are attempted only after InitializeComponent and FollowAddNew have run, in this order.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        ' Runs before either table is filled, so it gets the binding source before kounyu holds
        ' any rows loaded by this constructor.
        FollowAddNew(KounyuBindingSource)

        ' With Opaque off, the form's background is painted before its foreground rather than
        ' skipped.
        Me.SetStyle(ControlStyles.Opaque, False)

        ' Any exception from the fill, not only a missing or damaged file, leads to the same
        ' message and end.
        Try
            ' Loads every row the adapter returns into the numbers4 table of Numbers4DataSet.
            Numbers4TableAdapter.Fill(Numbers4DataSet.numbers4)
        Catch ex As Exception
            MsgBox("Numbers4.MDBが無いか、壊れています", MsgBoxStyle.OkOnly)
            ' The program cannot run without the file. End stops it at once; a form closed in its
            ' own constructor would still be shown and fail.
            End
        End Try

        ' Reached only when the numbers4 fill succeeded, because End in the first handler never
        ' returns. A failure here is therefore reported after numbers4 has already loaded, and the
        ' message names the second file.
        Try
            KounyuTableAdapter.Fill(Me.N4KounyuDataSet.kounyu)
        Catch ex As Exception
            MsgBox("N4Kounyu.MDBが無いか、壊れています", MsgBoxStyle.OkOnly)
            End
        End Try

    End Sub

End Class

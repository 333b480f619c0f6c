' A Windows Forms window whose only behaviour here is to bind five grids to data tables once, when
' the form loads. The rest of the class declares the controls on its tabs. Data comes in through
' fields, not a constructor argument: dset1 is public so the creating code can assign it, and the
' load handler reads it together with dset2. That forces an order: assign both before the form
' loads, because the handler uses them without checking and an unassigned one raises a
' NullReferenceException. Every control field is Friend and WithEvents, so any method of the class
' can attach to its events with a Handles clause.
Partial Public Class frmViewtable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor sets it to 1 for every new instance of the form.
    ''' </summary>
    Private firstFlg As Integer
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the mixed casing of tabPage1 through
    ''' tabPage4 and TabPage5 has no effect, and a field spelled tabPage6 could not be declared
    ''' beside this one.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ChkOn, ChkOnloop, ChkOnAlert, the TextOn boxes, their Off counterparts and chktimer each
    ''' come as six fields numbered 1 to 6. The reversed declaration order does not affect layout or
    ''' tab order, which come from each control's Location and TabIndex.
    ''' </summary>
    Friend WithEvents ChkOn6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOn5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOn4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOn3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOn2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOn1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkOnloop6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnloop5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnloop4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnloop3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnloop2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnloop1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox returns an empty string from Text when it is blank, never Nothing, so code that
    ''' tests these boxes against Nothing never sees a match.
    ''' </summary>
    Friend WithEvents TextOn6Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn5Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn4Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn3Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn2Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn1Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOn6Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOn5Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOn4Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOn3Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOn2Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOn1Mes As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Assigning a value outside
    ''' that range in code throws ArgumentOutOfRangeException instead of clamping it, so loaded
    ''' values need range checks.
    ''' </summary>
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ChkOffAlert6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffAlert5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffAlert4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffAlert3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffAlert2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffAlert1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkOffloop6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffloop5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffloop4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffloop3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffloop2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOffloop1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextOff6Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOff5Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOff4Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOff3Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOff2Sound As System.Windows.Forms.TextBox
    Friend WithEvents TextOff1Sound As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextOFF1Mes through TextOFF6Mes differ in case from the TextOff Sound boxes. Because names
    ''' are case-insensitive, writing TextOff6Mes still refers to this field.
    ''' </summary>
    Friend WithEvents TextOFF6Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOFF5Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOFF4Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOFF3Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOFF2Mes As System.Windows.Forms.TextBox
    Friend WithEvents TextOFF1Mes As System.Windows.Forms.TextBox
    Friend WithEvents ChkOff6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOff5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOff4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOff3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOff2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOff1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ChkOnAlert6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnAlert5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnAlert4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnAlert3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnAlert2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkOnAlert1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holding grid columns as fields lets code refer to a column directly instead of looking it up
    ''' in a grid's Columns collection by index or name.
    ''' </summary>
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents port As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents service As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt表示名 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtメモ As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt経度 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt緯度 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lowercase chktimer names follow the same case-insensitive rule, so ChkTimer1 refers to
    ''' chktimer1.
    ''' </summary>
    Friend WithEvents chktimer6 As System.Windows.Forms.CheckBox
    Friend WithEvents chktimer5 As System.Windows.Forms.CheckBox
    Friend WithEvents chktimer4 As System.Windows.Forms.CheckBox
    Friend WithEvents chktimer3 As System.Windows.Forms.CheckBox
    Friend WithEvents chktimer2 As System.Windows.Forms.CheckBox
    Friend WithEvents chktimer1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' 住所１, 住所２ and 縮尺area are combo-box columns. When a cell's value is not among the column's
    ''' items, the grid raises its DataError event when it shows the cell, so bound values must be
    ''' ones the column lists.
    ''' </summary>
    Friend WithEvents 顧客名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 住所１ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 住所２ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 電話 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 緯度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 経度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 縮尺area As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' A DataGridViewButtonColumn has no Click event of its own. Presses arrive through the owning
    ''' grid's CellContentClick event, and the handler must check the column index.
    ''' </summary>
    Friend WithEvents button As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtKey As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' 縮尺 at the end of this set is also a combo-box column and needs the same matching item list
    ''' as the ones above.
    ''' </summary>
    Friend WithEvents seq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 車輛番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 担当者 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents memo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 縮尺 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label

    ''' <summary>
    ''' An Integer field starts at 0, so until something assigns setteiflg it reads as 0.
    ''' </summary>
    Public setteiflg As Integer

    ''' <summary>
    ''' _lat and _lng are held as text. Any arithmetic on them needs an explicit parse, and
    ''' Double.Parse follows the current culture's decimal separator unless a culture is supplied.
    ''' </summary>
    Friend _lat As String 'dbの緯度
    Friend _lng As String 'dbの経度

    Friend WithEvents components As System.ComponentModel.IContainer
    Friend WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' dgv1_carlist and dgv2_erea are bound in the load handler to the "carlist" and "顧客リスト" tables
    ''' of dset1.
    ''' </summary>
    Friend WithEvents dgv1_carlist As System.Windows.Forms.DataGridView
    Friend WithEvents dgv2_erea As System.Windows.Forms.DataGridView
    Public dset1 As System.Data.DataSet
    ''' <summary>
    ''' Unlike dset1, dset2 is declared WithEvents, so events raised by its DB2 type can be handled
    ''' with Handles clauses. Events of dset1 cannot be handled that way.
    ''' </summary>
    Friend WithEvents dset2 As DB2
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Edits to a checkbox cell commit only when the cell leaves edit mode. CellValueChanged for
    ''' chk fires after the commit, not at the click, unless the edit is committed earlier with
    ''' CommitEdit.
    ''' </summary>
    Friend WithEvents chk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents guroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' DataGridViewCheckBoxColumn1 follows the same commit timing as chk.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A Boolean field starts as False, so areasavecheck reads False until it is set.
    ''' </summary>
    Private areasavecheck As Boolean

    ''' <summary>
    ''' Binds the grids to the tables of dset1, which the caller sets before Show, and of dset2.
    ''' </summary>
    Private Sub frmViewtable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Tables looked up by name return Nothing when no table has that name. Setting DataSource
        ' to Nothing does not throw, so a wrong table name shows up only as an empty grid.
        dgv1_carlist.DataSource = dset1.Tables("carlist")
        dgv2_erea.DataSource = dset1.Tables("顧客リスト")
        ' A grid bound to a DataTable displays its DefaultView. Cell edits write into the table's
        ' rows, and sorting by a column header reorders the view without changing the table.
        dataGridView1.DataSource = dset1.Tables("GPS")
        dataGridView2.DataSource = dset1.Tables("ExGPS")
        ' This grid takes dset2's first table by position, not by name, so adding or reordering
        ' tables in dset2 changes what it shows.
        DataGridView3.DataSource = dset2.Tables(0)
    End Sub

End Class

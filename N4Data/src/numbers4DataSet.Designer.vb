'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class numbers4DataSet
    Inherits Global.System.Data.DataSet
    
    Private tablenumbers4 As numbers4DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property numbers4() As numbers4DataTable
        Get
            Return Me.tablenumbers4
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "numbers4DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/numbers4DataSet.xsd"
        Me.EnforceConstraints = true
        Me.tablenumbers4 = New numbers4DataTable()
        MyBase.Tables.Add(Me.tablenumbers4)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class numbers4DataTable
        Inherits Global.System.Data.TypedTableBase(Of numbers4Row)
        
        Private columnTIMES As Global.System.Data.DataColumn
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnNUMBER As Global.System.Data.DataColumn
        
        Private columnNUM1 As Global.System.Data.DataColumn
        
        Private columnNUM2 As Global.System.Data.DataColumn
        
        Private columnNUM3 As Global.System.Data.DataColumn
        
        Private columnNUM4 As Global.System.Data.DataColumn
        
        Private columnSUM As Global.System.Data.DataColumn
        
        Private columnODD As Global.System.Data.DataColumn
        
        Private columnNUM_STRAIG As Global.System.Data.DataColumn
        
        Private columnMONEY_STRA As Global.System.Data.DataColumn
        
        Private columnNUM_BOX As Global.System.Data.DataColumn
        
        Private columnMONEY_BOX As Global.System.Data.DataColumn
        
        Private columnNUM_SSTRAI As Global.System.Data.DataColumn
        
        Private columnMONEY_SSTR As Global.System.Data.DataColumn
        
        Private columnNUM_SBOX As Global.System.Data.DataColumn
        
        Private columnMONEY_SBOX As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "numbers4"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TIMESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMES
            End Get
        End Property
        
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        Public ReadOnly Property NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMBER
            End Get
        End Property
        
        Public ReadOnly Property NUM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM1
            End Get
        End Property
        
        Public ReadOnly Property NUM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM2
            End Get
        End Property
        
        Public ReadOnly Property NUM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM3
            End Get
        End Property
        
        Public ReadOnly Property NUM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM4
            End Get
        End Property
        
        Public ReadOnly Property SUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUM
            End Get
        End Property
        
        Public ReadOnly Property ODDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnODD
            End Get
        End Property
        
        Public ReadOnly Property NUM_STRAIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_STRAIG
            End Get
        End Property
        
        Public ReadOnly Property MONEY_STRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_STRA
            End Get
        End Property
        
        Public ReadOnly Property NUM_BOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_BOX
            End Get
        End Property
        
        Public ReadOnly Property MONEY_BOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_BOX
            End Get
        End Property
        
        Public ReadOnly Property NUM_SSTRAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_SSTRAI
            End Get
        End Property
        
        Public ReadOnly Property MONEY_SSTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_SSTR
            End Get
        End Property
        
        Public ReadOnly Property NUM_SBOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_SBOX
            End Get
        End Property
        
        Public ReadOnly Property MONEY_SBOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_SBOX
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As numbers4Row
            Get
                Return CType(Me.Rows(index),numbers4Row)
            End Get
        End Property
        
        Public Function FindByTIMES(ByVal TIMES As Integer) As numbers4Row
            Return CType(Me.Rows.Find(New Object() {TIMES}),numbers4Row)
        End Function
        
        Public Function Newnumbers4Row() As numbers4Row
            Return CType(Me.NewRow,numbers4Row)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As numbers4DataTable = CType(MyBase.Clone,numbers4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New numbers4DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTIMES = MyBase.Columns("TIMES")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnNUMBER = MyBase.Columns("NUMBER")
            Me.columnNUM1 = MyBase.Columns("NUM1")
            Me.columnNUM2 = MyBase.Columns("NUM2")
            Me.columnNUM3 = MyBase.Columns("NUM3")
            Me.columnNUM4 = MyBase.Columns("NUM4")
            Me.columnSUM = MyBase.Columns("SUM")
            Me.columnODD = MyBase.Columns("ODD")
            Me.columnNUM_STRAIG = MyBase.Columns("NUM_STRAIG")
            Me.columnMONEY_STRA = MyBase.Columns("MONEY_STRA")
            Me.columnNUM_BOX = MyBase.Columns("NUM_BOX")
            Me.columnMONEY_BOX = MyBase.Columns("MONEY_BOX")
            Me.columnNUM_SSTRAI = MyBase.Columns("NUM_SSTRAI")
            Me.columnMONEY_SSTR = MyBase.Columns("MONEY_SSTR")
            Me.columnNUM_SBOX = MyBase.Columns("NUM_SBOX")
            Me.columnMONEY_SBOX = MyBase.Columns("MONEY_SBOX")
        End Sub
        
        Private Sub InitClass()
            Me.columnTIMES = New Global.System.Data.DataColumn("TIMES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMES)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnNUMBER = New Global.System.Data.DataColumn("NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMBER)
            Me.columnNUM1 = New Global.System.Data.DataColumn("NUM1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM1)
            Me.columnNUM2 = New Global.System.Data.DataColumn("NUM2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM2)
            Me.columnNUM3 = New Global.System.Data.DataColumn("NUM3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM3)
            Me.columnNUM4 = New Global.System.Data.DataColumn("NUM4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM4)
            Me.columnSUM = New Global.System.Data.DataColumn("SUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUM)
            Me.columnODD = New Global.System.Data.DataColumn("ODD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODD)
            Me.columnNUM_STRAIG = New Global.System.Data.DataColumn("NUM_STRAIG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_STRAIG)
            Me.columnMONEY_STRA = New Global.System.Data.DataColumn("MONEY_STRA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_STRA)
            Me.columnNUM_BOX = New Global.System.Data.DataColumn("NUM_BOX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_BOX)
            Me.columnMONEY_BOX = New Global.System.Data.DataColumn("MONEY_BOX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_BOX)
            Me.columnNUM_SSTRAI = New Global.System.Data.DataColumn("NUM_SSTRAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_SSTRAI)
            Me.columnMONEY_SSTR = New Global.System.Data.DataColumn("MONEY_SSTR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_SSTR)
            Me.columnNUM_SBOX = New Global.System.Data.DataColumn("NUM_SBOX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_SBOX)
            Me.columnMONEY_SBOX = New Global.System.Data.DataColumn("MONEY_SBOX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_SBOX)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTIMES}, true))
            Me.columnTIMES.AllowDBNull = false
            Me.columnTIMES.Unique = true
            Me.columnNUMBER.MaxLength = 4
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New numbers4Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(numbers4Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class numbers4Row
        Inherits Global.System.Data.DataRow
        
        Private tablenumbers4 As numbers4DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenumbers4 = CType(Me.Table,numbers4DataTable)
        End Sub
        
        Public Property TIMES() As Integer
            Get
                Return CType(Me(Me.tablenumbers4.TIMESColumn),Integer)
            End Get
            Set
                Me(Me.tablenumbers4.TIMESColumn) = value
            End Set
        End Property
        
        Public Property _DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.DATEColumn) = value
            End Set
        End Property
        
        Public Property NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUMBER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUMBERColumn) = value
            End Set
        End Property
        
        Public Property NUM1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM1Column) = value
            End Set
        End Property
        
        Public Property NUM2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM2Column) = value
            End Set
        End Property
        
        Public Property NUM3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM3Column) = value
            End Set
        End Property
        
        Public Property NUM4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM4Column) = value
            End Set
        End Property
        
        Public Property SUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.SUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'SUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.SUMColumn) = value
            End Set
        End Property
        
        Public Property ODD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.ODDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'ODD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.ODDColumn) = value
            End Set
        End Property
        
        Public Property NUM_STRAIG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM_STRAIGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM_STRAIG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM_STRAIGColumn) = value
            End Set
        End Property
        
        Public Property MONEY_STRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.MONEY_STRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'MONEY_STRA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.MONEY_STRAColumn) = value
            End Set
        End Property
        
        Public Property NUM_BOX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM_BOXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM_BOX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM_BOXColumn) = value
            End Set
        End Property
        
        Public Property MONEY_BOX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.MONEY_BOXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'MONEY_BOX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.MONEY_BOXColumn) = value
            End Set
        End Property
        
        Public Property NUM_SSTRAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM_SSTRAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM_SSTRAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM_SSTRAIColumn) = value
            End Set
        End Property
        
        Public Property MONEY_SSTR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.MONEY_SSTRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'MONEY_SSTR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.MONEY_SSTRColumn) = value
            End Set
        End Property
        
        Public Property NUM_SBOX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.NUM_SBOXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'NUM_SBOX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.NUM_SBOXColumn) = value
            End Set
        End Property
        
        Public Property MONEY_SBOX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenumbers4.MONEY_SBOXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'numbers4' にある列 'MONEY_SBOX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablenumbers4.MONEY_SBOXColumn) = value
            End Set
        End Property
        
    End Class
End Class

Namespace numbers4DataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class numbers4TableAdapter
        Inherits Global.N4_Data.SqliteTableAdapter

        Public Sub New()
            MyBase.New("numbers4", "TIMES")
        End Sub

        Protected Overrides ReadOnly Property ConnectionString As String
            Get
                Return Global.N4_Data.My.MySettings.Default.Numbers4ConnectionString
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As numbers4DataSet.numbers4DataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As numbers4DataSet.numbers4DataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
End Namespace

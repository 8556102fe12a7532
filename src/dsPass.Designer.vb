'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.ComponentModel.ToolboxItem(true)> _
Public Class dsPass
    Inherits Global.System.Data.DataSet

    Private tabletblCkInfo3 As tblCkInfo3DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblCkInfo3")) Is Nothing) Then
                Me.Tables.Add(New tblCkInfo3DataTable(ds.Tables("tblCkInfo3")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblCkInfo3() As tblCkInfo3DataTable
        Get
            Return Me.tabletblCkInfo3
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPass = CType(MyBase.Clone(), dsPass)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("tblCkInfo3")) Is Nothing) Then
            Me.Tables.Add(New tblCkInfo3DataTable(ds.Tables("tblCkInfo3")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        Me.tabletblCkInfo3 = CType(Me.Tables("tblCkInfo3"), tblCkInfo3DataTable)
        If (Not (Me.tabletblCkInfo3) Is Nothing) Then
            Me.tabletblCkInfo3.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsPass"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsPass.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tabletblCkInfo3 = New tblCkInfo3DataTable()
        Me.Tables.Add(Me.tabletblCkInfo3)
    End Sub

    Private Function ShouldSerializetblCkInfo3() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    Public Delegate Sub tblCkInfo3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblCkInfo3RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class tblCkInfo3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnName As Global.System.Data.DataColumn

        Private columnSOInit As Global.System.Data.DataColumn

        Private columnSOName As Global.System.Data.DataColumn

        Private columnSOWord As Global.System.Data.DataColumn

        Private columnKNum As Global.System.Data.DataColumn

        Private columnExpr1 As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        Private columnExpr3 As Global.System.Data.DataColumn

        Private columnExpr4 As Global.System.Data.DataColumn

        Private columnExpr5 As Global.System.Data.DataColumn

        Friend Sub New()
            MyBase.New("tblCkInfo3")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Friend ReadOnly Property SOInitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOInit
            End Get
        End Property

        Friend ReadOnly Property SONameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOName
            End Get
        End Property

        Friend ReadOnly Property SOWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOWord
            End Get
        End Property

        Friend ReadOnly Property KNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNum
            End Get
        End Property

        Friend ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Friend ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        Friend ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property

        Friend ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr4
            End Get
        End Property

        Friend ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr5
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCkInfo3Row
            Get
                Return CType(Me.Rows(index), tblCkInfo3Row)
            End Get
        End Property

        Public Event tblCkInfo3RowChanged As tblCkInfo3RowChangeEventHandler

        Public Event tblCkInfo3RowDeleted As tblCkInfo3RowChangeEventHandler

        Public Event tblCkInfo3RowDeleting As tblCkInfo3RowChangeEventHandler

        Public Event tblCkInfo3RowChanging As tblCkInfo3RowChangeEventHandler

        Public Overloads Sub AddtblCkInfo3Row(ByVal row As tblCkInfo3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblCkInfo3Row(ByVal Name As String, ByVal SOInit As String, ByVal SOName As String, ByVal SOWord As String, ByVal Expr1 As String, ByVal Expr2 As String, ByVal Expr3 As String, ByVal Expr4 As String, ByVal Expr5 As String) As tblCkInfo3Row
            Dim rowtblCkInfo3Row As tblCkInfo3Row = CType(Me.NewRow, tblCkInfo3Row)
            rowtblCkInfo3Row.ItemArray = New Object() {Name, SOInit, SOName, SOWord, Nothing, Expr1, Expr2, Expr3, Expr4, Expr5}
            Me.Rows.Add(rowtblCkInfo3Row)
            Return rowtblCkInfo3Row
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCkInfo3DataTable = CType(MyBase.Clone, tblCkInfo3DataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCkInfo3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnSOInit = MyBase.Columns("SOInit")
            Me.columnSOName = MyBase.Columns("SOName")
            Me.columnSOWord = MyBase.Columns("SOWord")
            Me.columnKNum = MyBase.Columns("KNum")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnExpr5 = MyBase.Columns("Expr5")
        End Sub

        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSOInit = New Global.System.Data.DataColumn("SOInit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOInit)
            Me.columnSOName = New Global.System.Data.DataColumn("SOName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOName)
            Me.columnSOWord = New Global.System.Data.DataColumn("SOWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOWord)
            Me.columnKNum = New Global.System.Data.DataColumn("KNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNum)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr5)
            Me.columnKNum.AutoIncrement = True
        End Sub

        Public Function NewtblCkInfo3Row() As tblCkInfo3Row
            Return CType(Me.NewRow, tblCkInfo3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCkInfo3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCkInfo3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCkInfo3RowChanged(Me, New tblCkInfo3RowChangeEvent(CType(e.Row, tblCkInfo3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCkInfo3RowChanging(Me, New tblCkInfo3RowChangeEvent(CType(e.Row, tblCkInfo3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCkInfo3RowDeleted(Me, New tblCkInfo3RowChangeEvent(CType(e.Row, tblCkInfo3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCkInfo3RowDeleting(Me, New tblCkInfo3RowChangeEvent(CType(e.Row, tblCkInfo3Row), e.Action))
        End Sub

        Public Sub RemovetblCkInfo3Row(ByVal row As tblCkInfo3Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class tblCkInfo3Row
        Inherits Global.System.Data.DataRow

        Private tabletblCkInfo3 As tblCkInfo3DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCkInfo3 = CType(Me.Table, tblCkInfo3DataTable)
        End Sub

        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.NameColumn) = value
            End Set
        End Property

        Public Property SOInit() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.SOInitColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.SOInitColumn) = value
            End Set
        End Property

        Public Property SOName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.SONameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.SONameColumn) = value
            End Set
        End Property

        Public Property SOWord() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.SOWordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.SOWordColumn) = value
            End Set
        End Property

        Public Property KNum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.KNumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblCkInfo3.KNumColumn) = value
            End Set
        End Property

        Public Property Expr1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.Expr1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.Expr1Column) = value
            End Set
        End Property

        Public Property Expr2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.Expr2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.Expr2Column) = value
            End Set
        End Property

        Public Property Expr3() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.Expr3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.Expr3Column) = value
            End Set
        End Property

        Public Property Expr4() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.Expr4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.Expr4Column) = value
            End Set
        End Property

        Public Property Expr5() As String
            Get
                Try
                    Return CType(Me(Me.tabletblCkInfo3.Expr5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblCkInfo3.Expr5Column) = value
            End Set
        End Property

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblCkInfo3.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSOInitNull() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.SOInitColumn)
        End Function

        Public Sub SetSOInitNull()
            Me(Me.tabletblCkInfo3.SOInitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSONameNull() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.SONameColumn)
        End Function

        Public Sub SetSONameNull()
            Me(Me.tabletblCkInfo3.SONameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSOWordNull() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.SOWordColumn)
        End Function

        Public Sub SetSOWordNull()
            Me(Me.tabletblCkInfo3.SOWordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKNumNull() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.KNumColumn)
        End Function

        Public Sub SetKNumNull()
            Me(Me.tabletblCkInfo3.KNumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tabletblCkInfo3.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.Expr2Column)
        End Function

        Public Sub SetExpr2Null()
            Me(Me.tabletblCkInfo3.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.Expr3Column)
        End Function

        Public Sub SetExpr3Null()
            Me(Me.tabletblCkInfo3.Expr3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr4Null() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.Expr4Column)
        End Function

        Public Sub SetExpr4Null()
            Me(Me.tabletblCkInfo3.Expr4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr5Null() As Boolean
            Return Me.IsNull(Me.tabletblCkInfo3.Expr5Column)
        End Function

        Public Sub SetExpr5Null()
            Me(Me.tabletblCkInfo3.Expr5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class tblCkInfo3RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblCkInfo3Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblCkInfo3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblCkInfo3Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

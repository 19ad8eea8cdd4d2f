'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private table問題用紙 As 問題用紙DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("問題用紙")) Is Nothing) Then
                MyBase.Tables.Add(New 問題用紙DataTable(ds.Tables("問題用紙")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 問題用紙() As 問題用紙DataTable
        Get
            Return Me.table問題用紙
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("問題用紙")) Is Nothing) Then
                MyBase.Tables.Add(New 問題用紙DataTable(ds.Tables("問題用紙")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table問題用紙 = CType(MyBase.Tables("問題用紙"),問題用紙DataTable)
        If (initTable = true) Then
            If (Not (Me.table問題用紙) Is Nothing) Then
                Me.table問題用紙.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table問題用紙 = New 問題用紙DataTable()
        MyBase.Tables.Add(Me.table問題用紙)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize問題用紙() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub 問題用紙RowChangeEventHandler(ByVal sender As Object, ByVal e As 問題用紙RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class 問題用紙DataTable
        Inherits Global.System.Data.TypedTableBase(Of 問題用紙Row)
        
        Private columnNo_ As Global.System.Data.DataColumn
        
        Private column問題ラベル As Global.System.Data.DataColumn
        
        Private column問題形式 As Global.System.Data.DataColumn
        
        Private column問題文 As Global.System.Data.DataColumn
        
        Private column選択肢1 As Global.System.Data.DataColumn
        
        Private column選択肢2 As Global.System.Data.DataColumn
        
        Private column選択肢3 As Global.System.Data.DataColumn
        
        Private column選択肢4 As Global.System.Data.DataColumn
        
        Private column選択肢5 As Global.System.Data.DataColumn
        
        Private columnヒント As Global.System.Data.DataColumn
        
        Private column解説文 As Global.System.Data.DataColumn
        
        Private column解答肢 As Global.System.Data.DataColumn
        
        Private column制限時間 As Global.System.Data.DataColumn
        
        Private column表ファイル As Global.System.Data.DataColumn
        
        Private column音楽ファイル As Global.System.Data.DataColumn
        
        Private column画像ファイル As Global.System.Data.DataColumn
        
        Private column動画ファイル As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "問題用紙"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property No_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 問題ラベルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column問題ラベル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 問題形式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column問題形式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 問題文Column() As Global.System.Data.DataColumn
            Get
                Return Me.column問題文
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択肢1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択肢1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択肢2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択肢2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択肢3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択肢3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択肢4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択肢4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択肢5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択肢5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ヒントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnヒント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 解説文Column() As Global.System.Data.DataColumn
            Get
                Return Me.column解説文
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 解答肢Column() As Global.System.Data.DataColumn
            Get
                Return Me.column解答肢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 制限時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column制限時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表ファイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column表ファイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 音楽ファイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column音楽ファイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 画像ファイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column画像ファイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 動画ファイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column動画ファイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 問題用紙Row
            Get
                Return CType(Me.Rows(index),問題用紙Row)
            End Get
        End Property
        
        Public Event 問題用紙RowChanging As 問題用紙RowChangeEventHandler
        
        Public Event 問題用紙RowChanged As 問題用紙RowChangeEventHandler
        
        Public Event 問題用紙RowDeleting As 問題用紙RowChangeEventHandler
        
        Public Event 問題用紙RowDeleted As 問題用紙RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add問題用紙Row(ByVal row As 問題用紙Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add問題用紙Row( _
                    ByVal No_ As String,  _
                    ByVal 問題ラベル As String,  _
                    ByVal 問題形式 As String,  _
                    ByVal 問題文 As String,  _
                    ByVal 選択肢1 As String,  _
                    ByVal 選択肢2 As String,  _
                    ByVal 選択肢3 As String,  _
                    ByVal 選択肢4 As String,  _
                    ByVal 選択肢5 As String,  _
                    ByVal ヒント As String,  _
                    ByVal 解説文 As String,  _
                    ByVal 解答肢 As String,  _
                    ByVal 制限時間 As String,  _
                    ByVal 表ファイル As String,  _
                    ByVal 音楽ファイル As String,  _
                    ByVal 画像ファイル As String,  _
                    ByVal 動画ファイル As String) As 問題用紙Row
            Dim row1 As 問題用紙Row = CType(Me.NewRow,問題用紙Row)
            Dim columnValuesArray() As Object = New Object() {No_, 問題ラベル, 問題形式, 問題文, 選択肢1, 選択肢2, 選択肢3, 選択肢4, 選択肢5, ヒント, 解説文, 解答肢, 制限時間, 表ファイル, 音楽ファイル, 画像ファイル, 動画ファイル}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNo_(ByVal No_ As String) As 問題用紙Row
            Return CType(Me.Rows.Find(New Object() {No_}),問題用紙Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 問題用紙DataTable = CType(MyBase.Clone,問題用紙DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 問題用紙DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo_ = MyBase.Columns("No_")
            Me.column問題ラベル = MyBase.Columns("問題ラベル")
            Me.column問題形式 = MyBase.Columns("問題形式")
            Me.column問題文 = MyBase.Columns("問題文")
            Me.column選択肢1 = MyBase.Columns("選択肢1")
            Me.column選択肢2 = MyBase.Columns("選択肢2")
            Me.column選択肢3 = MyBase.Columns("選択肢3")
            Me.column選択肢4 = MyBase.Columns("選択肢4")
            Me.column選択肢5 = MyBase.Columns("選択肢5")
            Me.columnヒント = MyBase.Columns("ヒント")
            Me.column解説文 = MyBase.Columns("解説文")
            Me.column解答肢 = MyBase.Columns("解答肢")
            Me.column制限時間 = MyBase.Columns("制限時間")
            Me.column表ファイル = MyBase.Columns("表ファイル")
            Me.column音楽ファイル = MyBase.Columns("音楽ファイル")
            Me.column画像ファイル = MyBase.Columns("画像ファイル")
            Me.column動画ファイル = MyBase.Columns("動画ファイル")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo_ = New Global.System.Data.DataColumn("No_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_)
            Me.column問題ラベル = New Global.System.Data.DataColumn("問題ラベル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column問題ラベル)
            Me.column問題形式 = New Global.System.Data.DataColumn("問題形式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column問題形式)
            Me.column問題文 = New Global.System.Data.DataColumn("問題文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column問題文)
            Me.column選択肢1 = New Global.System.Data.DataColumn("選択肢1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択肢1)
            Me.column選択肢2 = New Global.System.Data.DataColumn("選択肢2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択肢2)
            Me.column選択肢3 = New Global.System.Data.DataColumn("選択肢3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択肢3)
            Me.column選択肢4 = New Global.System.Data.DataColumn("選択肢4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択肢4)
            Me.column選択肢5 = New Global.System.Data.DataColumn("選択肢5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択肢5)
            Me.columnヒント = New Global.System.Data.DataColumn("ヒント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnヒント)
            Me.column解説文 = New Global.System.Data.DataColumn("解説文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解説文)
            Me.column解答肢 = New Global.System.Data.DataColumn("解答肢", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解答肢)
            Me.column制限時間 = New Global.System.Data.DataColumn("制限時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限時間)
            Me.column表ファイル = New Global.System.Data.DataColumn("表ファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表ファイル)
            Me.column音楽ファイル = New Global.System.Data.DataColumn("音楽ファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column音楽ファイル)
            Me.column画像ファイル = New Global.System.Data.DataColumn("画像ファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像ファイル)
            Me.column動画ファイル = New Global.System.Data.DataColumn("動画ファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column動画ファイル)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNo_}, true))
            Me.columnNo_.AllowDBNull = false
            Me.columnNo_.Unique = true
            Me.columnNo_.MaxLength = 10
            Me.column問題ラベル.MaxLength = 2147483647
            Me.column問題形式.MaxLength = 2147483647
            Me.column問題文.MaxLength = 2147483647
            Me.column選択肢1.MaxLength = 2147483647
            Me.column選択肢2.MaxLength = 2147483647
            Me.column選択肢3.MaxLength = 2147483647
            Me.column選択肢4.MaxLength = 2147483647
            Me.column選択肢5.MaxLength = 2147483647
            Me.columnヒント.MaxLength = 2147483647
            Me.column解説文.MaxLength = 2147483647
            Me.column解答肢.MaxLength = 2147483647
            Me.column制限時間.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New問題用紙Row() As 問題用紙Row
            Return CType(Me.NewRow,問題用紙Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 問題用紙Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(問題用紙Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.問題用紙RowChangedEvent) Is Nothing) Then
                RaiseEvent 問題用紙RowChanged(Me, New 問題用紙RowChangeEvent(CType(e.Row,問題用紙Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.問題用紙RowChangingEvent) Is Nothing) Then
                RaiseEvent 問題用紙RowChanging(Me, New 問題用紙RowChangeEvent(CType(e.Row,問題用紙Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.問題用紙RowDeletedEvent) Is Nothing) Then
                RaiseEvent 問題用紙RowDeleted(Me, New 問題用紙RowChangeEvent(CType(e.Row,問題用紙Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.問題用紙RowDeletingEvent) Is Nothing) Then
                RaiseEvent 問題用紙RowDeleting(Me, New 問題用紙RowChangeEvent(CType(e.Row,問題用紙Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove問題用紙Row(ByVal row As 問題用紙Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "問題用紙DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 問題用紙Row
        Inherits Global.System.Data.DataRow
        
        Private table問題用紙 As 問題用紙DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table問題用紙 = CType(Me.Table,問題用紙DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_() As String
            Get
                Return CType(Me(Me.table問題用紙.No_Column),String)
            End Get
            Set
                Me(Me.table問題用紙.No_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 問題ラベル() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.問題ラベルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '問題ラベル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.問題ラベルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 問題形式() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.問題形式Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '問題形式' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.問題形式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 問題文() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.問題文Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '問題文' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.問題文Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択肢1() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.選択肢1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '選択肢1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.選択肢1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択肢2() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.選択肢2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '選択肢2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.選択肢2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択肢3() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.選択肢3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '選択肢3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.選択肢3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択肢4() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.選択肢4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '選択肢4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.選択肢4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択肢5() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.選択肢5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '選択肢5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.選択肢5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ヒント() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.ヒントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 'ヒント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.ヒントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 解説文() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.解説文Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '解説文' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.解説文Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 解答肢() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.解答肢Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '解答肢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.解答肢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 制限時間() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.制限時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '制限時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.制限時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 表ファイル() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.表ファイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '表ファイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.表ファイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 音楽ファイル() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.音楽ファイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '音楽ファイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.音楽ファイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 画像ファイル() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.画像ファイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '画像ファイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.画像ファイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 動画ファイル() As String
            Get
                Try 
                    Return CType(Me(Me.table問題用紙.動画ファイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '問題用紙' にある列 '動画ファイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table問題用紙.動画ファイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is問題ラベルNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.問題ラベルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set問題ラベルNull()
            Me(Me.table問題用紙.問題ラベルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is問題形式Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.問題形式Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set問題形式Null()
            Me(Me.table問題用紙.問題形式Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is問題文Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.問題文Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set問題文Null()
            Me(Me.table問題用紙.問題文Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択肢1Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.選択肢1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択肢1Null()
            Me(Me.table問題用紙.選択肢1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択肢2Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.選択肢2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択肢2Null()
            Me(Me.table問題用紙.選択肢2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択肢3Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.選択肢3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択肢3Null()
            Me(Me.table問題用紙.選択肢3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択肢4Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.選択肢4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択肢4Null()
            Me(Me.table問題用紙.選択肢4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択肢5Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.選択肢5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択肢5Null()
            Me(Me.table問題用紙.選択肢5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsヒントNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.ヒントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetヒントNull()
            Me(Me.table問題用紙.ヒントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is解説文Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.解説文Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set解説文Null()
            Me(Me.table問題用紙.解説文Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is解答肢Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.解答肢Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set解答肢Null()
            Me(Me.table問題用紙.解答肢Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is制限時間Null() As Boolean
            Return Me.IsNull(Me.table問題用紙.制限時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set制限時間Null()
            Me(Me.table問題用紙.制限時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表ファイルNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.表ファイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表ファイルNull()
            Me(Me.table問題用紙.表ファイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is音楽ファイルNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.音楽ファイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set音楽ファイルNull()
            Me(Me.table問題用紙.音楽ファイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is画像ファイルNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.画像ファイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set画像ファイルNull()
            Me(Me.table問題用紙.画像ファイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is動画ファイルNull() As Boolean
            Return Me.IsNull(Me.table問題用紙.動画ファイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set動画ファイルNull()
            Me(Me.table問題用紙.動画ファイルColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 問題用紙RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 問題用紙Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 問題用紙Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 問題用紙Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

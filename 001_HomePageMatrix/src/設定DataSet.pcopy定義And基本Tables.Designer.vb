Option Strict Off
Option Explicit On

Partial Public Class 設定DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pcopy定義DataTable
        Inherits Global.System.Data.TypedTableBase(Of pcopy定義Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名前 = New Global.System.Data.DataColumn("名前", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名前)
            Me.columnReadFolder = New Global.System.Data.DataColumn("ReadFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReadFolder)
            Me.columnWriteFolder = New Global.System.Data.DataColumn("WriteFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWriteFolder)
            Me.columnMarkFile = New Global.System.Data.DataColumn("MarkFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkFile)
            Me.column表示率 = New Global.System.Data.DataColumn("表示率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示率)
            Me.columnマーク位置 = New Global.System.Data.DataColumn("マーク位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマーク位置)
            Me.columnjpg品質 = New Global.System.Data.DataColumn("jpg品質", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjpg品質)
            Me.column作成画像種別 = New Global.System.Data.DataColumn("作成画像種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column作成画像種別)
            Me.column縮小指示 = New Global.System.Data.DataColumn("縮小指示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縮小指示)
            Me.column縮小枠 = New Global.System.Data.DataColumn("縮小枠", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縮小枠)
            Me.columnマークサイズ率 = New Global.System.Data.DataColumn("マークサイズ率", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマークサイズ率)
            Me.column補完方法 = New Global.System.Data.DataColumn("補完方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column補完方法)
            Me.column拡大指定 = New Global.System.Data.DataColumn("拡大指定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column拡大指定)
            Me.column縮小枠型 = New Global.System.Data.DataColumn("縮小枠型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column縮小枠型)
            Me.column透かしマーク指示 = New Global.System.Data.DataColumn("透かしマーク指示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column透かしマーク指示)
            Me.columnサブフォルダも処理 = New Global.System.Data.DataColumn("サブフォルダも処理", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサブフォルダも処理)
            Me.column既存時 = New Global.System.Data.DataColumn("既存時", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column既存時)
            Me.column一括処理対象 = New Global.System.Data.DataColumn("一括処理対象", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一括処理対象)
            Me.columnマーク位置横 = New Global.System.Data.DataColumn("マーク位置横", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマーク位置横)
            Me.columnマーク位置縦 = New Global.System.Data.DataColumn("マーク位置縦", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマーク位置縦)
            Me.columnExif複写 = New Global.System.Data.DataColumn("Exif複写", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExif複写)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column表示率.DefaultValue = CType(50,Integer)
            Me.columnマーク位置.DefaultValue = CType("下",String)
            Me.columnjpg品質.DefaultValue = CType("85",String)
            Me.column作成画像種別.DefaultValue = CType("jpg",String)
            Me.column縮小指示.DefaultValue = CType(true,Boolean)
            Me.column縮小枠.DefaultValue = CType(200,Integer)
            Me.columnマークサイズ率.DefaultValue = CType("25",String)
            Me.column補完方法.DefaultValue = CType("高品質補間",String)
            Me.column拡大指定.DefaultValue = CType("拡大はしない",String)
            Me.column縮小枠型.DefaultValue = CType("正方形内",String)
            Me.column透かしマーク指示.DefaultValue = CType(false,Boolean)
            Me.columnサブフォルダも処理.DefaultValue = CType(true,Boolean)
            Me.column既存時.DefaultValue = CType("上書き",String)
            Me.column一括処理対象.DefaultValue = CType(true,Boolean)
            Me.columnマーク位置横.DefaultValue = CType(50,Short)
            Me.columnマーク位置縦.DefaultValue = CType(100,Short)
            Me.columnExif複写.DefaultValue = CType(true,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newpcopy定義Row() As pcopy定義Row
            Return CType(Me.NewRow,pcopy定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pcopy定義Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pcopy定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pcopy定義RowChangedEvent) Is Nothing) Then
                RaiseEvent pcopy定義RowChanged(Me, New pcopy定義RowChangeEvent(CType(e.Row,pcopy定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pcopy定義RowChangingEvent) Is Nothing) Then
                RaiseEvent pcopy定義RowChanging(Me, New pcopy定義RowChangeEvent(CType(e.Row,pcopy定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pcopy定義RowDeletedEvent) Is Nothing) Then
                RaiseEvent pcopy定義RowDeleted(Me, New pcopy定義RowChangeEvent(CType(e.Row,pcopy定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pcopy定義RowDeletingEvent) Is Nothing) Then
                RaiseEvent pcopy定義RowDeleting(Me, New pcopy定義RowChangeEvent(CType(e.Row,pcopy定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removepcopy定義Row(ByVal row As pcopy定義Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 設定DataSet = New 設定DataSet()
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
            attribute2.FixedValue = "pcopy定義DataTable"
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
        
        Private Sub pcopy定義DataTable_pcopy定義RowChanging(ByVal sender As Object, ByVal e As pcopy定義RowChangeEvent) Handles Me.pcopy定義RowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 基本DataTable
        Inherits Global.System.Data.TypedTableBase(Of 基本Row)
        
        Private columnBaseFolder As Global.System.Data.DataColumn
        
        Private columncheckファイル複写 As Global.System.Data.DataColumn
        
        Private columncheck画像複写 As Global.System.Data.DataColumn
        
        Private columncheckHTML生成 As Global.System.Data.DataColumn
        
        Private columncheck文字画像作成 As Global.System.Data.DataColumn
        
        Private column出力文字種別 As Global.System.Data.DataColumn
        
        Private column入力文字種別 As Global.System.Data.DataColumn
        
        Private column辞書文字種別 As Global.System.Data.DataColumn
        
        Private columnHtml生成ID As Global.System.Data.DataColumn
        
        Private columnindexhtmlPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "基本"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFolder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property checkファイル複写Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncheckファイル複写
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property check画像複写Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncheck画像複写
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property checkHTML生成Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncheckHTML生成
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出力文字種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出力文字種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 入力文字種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力文字種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 辞書文字種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column辞書文字種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Html生成IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtml生成ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indexhtmlPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindexhtmlPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 基本Row
            Get
                Return CType(Me.Rows(index),基本Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 基本RowChanging As 基本RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 基本RowChanged As 基本RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 基本RowDeleting As 基本RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 基本RowDeleted As 基本RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add基本Row(ByVal row As 基本Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add基本Row(ByVal BaseFolder As String, ByVal checkファイル複写 As String, ByVal check画像複写 As String, ByVal checkHTML生成 As String, ByVal 出力文字種別 As String, ByVal 入力文字種別 As String, ByVal 辞書文字種別 As String, ByVal Html生成ID As Integer, ByVal indexhtmlPath As String) As 基本Row
            Dim row基本Row As 基本Row = CType(Me.NewRow,基本Row)
            Dim ColumnValuesArray() As Object = New Object() {BaseFolder, checkファイル複写, check画像複写, checkHTML生成, 出力文字種別, 入力文字種別, 辞書文字種別, Html生成ID, indexhtmlPath}
            row基本Row.ItemArray = ColumnValuesArray
            Me.Rows.Add(row基本Row)
            Return row基本Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 基本DataTable = CType(MyBase.Clone,基本DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 基本DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBaseFolder = MyBase.Columns("BaseFolder")
            Me.columncheckファイル複写 = MyBase.Columns("checkファイル複写")
            Me.columncheck画像複写 = MyBase.Columns("check画像複写")
            Me.columncheckHTML生成 = MyBase.Columns("checkHTML生成")
            Me.columncheck文字画像作成 = MyBase.Columns("check文字画像作成")
            Me.column出力文字種別 = MyBase.Columns("出力文字種別")
            Me.column入力文字種別 = MyBase.Columns("入力文字種別")
            Me.column辞書文字種別 = MyBase.Columns("辞書文字種別")
            Me.columnHtml生成ID = MyBase.Columns("Html生成ID")
            Me.columnindexhtmlPath = MyBase.Columns("indexhtmlPath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBaseFolder = New Global.System.Data.DataColumn("BaseFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFolder)
            Me.columncheckファイル複写 = New Global.System.Data.DataColumn("checkファイル複写", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheckファイル複写)
            Me.columncheck画像複写 = New Global.System.Data.DataColumn("check画像複写", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheck画像複写)
            Me.columncheckHTML生成 = New Global.System.Data.DataColumn("checkHTML生成", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheckHTML生成)
            Me.column出力文字種別 = New Global.System.Data.DataColumn("出力文字種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出力文字種別)
            Me.column入力文字種別 = New Global.System.Data.DataColumn("入力文字種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力文字種別)
            Me.column辞書文字種別 = New Global.System.Data.DataColumn("辞書文字種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column辞書文字種別)
            Me.columnHtml生成ID = New Global.System.Data.DataColumn("Html生成ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHtml生成ID)
            Me.columnindexhtmlPath = New Global.System.Data.DataColumn("indexhtmlPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindexhtmlPath)
            Me.columncheck文字画像作成 = New Global.System.Data.DataColumn("check文字画像作成", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheck文字画像作成)
            Me.columncheckファイル複写.DefaultValue = CType("False",String)
            Me.columncheck画像複写.DefaultValue = CType("False",String)
            Me.columncheckHTML生成.DefaultValue = CType("False",String)
            Me.columncheck文字画像作成.DefaultValue = CType("False",String)
            Me.column出力文字種別.DefaultValue = CType("Default",String)
            Me.column入力文字種別.DefaultValue = CType("Default",String)
            Me.column辞書文字種別.DefaultValue = CType("Default",String)
            Me.columnHtml生成ID.DefaultValue = CType(0,Integer)
            Me.columnindexhtmlPath.DefaultValue = CType("wieb\index.html",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New基本Row() As 基本Row
            Return CType(Me.NewRow,基本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 基本Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(基本Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.基本RowChangedEvent) Is Nothing) Then
                RaiseEvent 基本RowChanged(Me, New 基本RowChangeEvent(CType(e.Row,基本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.基本RowChangingEvent) Is Nothing) Then
                RaiseEvent 基本RowChanging(Me, New 基本RowChangeEvent(CType(e.Row,基本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.基本RowDeletedEvent) Is Nothing) Then
                RaiseEvent 基本RowDeleted(Me, New 基本RowChangeEvent(CType(e.Row,基本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.基本RowDeletingEvent) Is Nothing) Then
                RaiseEvent 基本RowDeleting(Me, New 基本RowChangeEvent(CType(e.Row,基本Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove基本Row(ByVal row As 基本Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class 設定DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 基本DataTable
        Inherits Global.System.Data.TypedTableBase(Of 基本Row)
        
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
            attribute2.FixedValue = "基本DataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class F複写DataTable
        Inherits Global.System.Data.TypedTableBase(Of F複写Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column名前 As Global.System.Data.DataColumn
        
        Private column一括処理対象 As Global.System.Data.DataColumn
        
        Private column抽出指定 As Global.System.Data.DataColumn
        
        Private column元フォルダ As Global.System.Data.DataColumn
        
        Private column先フォルダ As Global.System.Data.DataColumn
        
        Private columnサブフォルダ処理 As Global.System.Data.DataColumn
        
        Private column複写方式 As Global.System.Data.DataColumn
        
        Private column複写条件 As Global.System.Data.DataColumn
        
        Private column削除指定 As Global.System.Data.DataColumn
        
        Private columnBファイル番号書式 As Global.System.Data.DataColumn
        
        Private columnBファイル名を連番化する As Global.System.Data.DataColumn
        
        Private columnB辞書を作成する As Global.System.Data.DataColumn
        
        Private columnB辞書名 As Global.System.Data.DataColumn
        
        Private columnB分割して辞書を作成する As Global.System.Data.DataColumn
        
        Private columnB分離記号 As Global.System.Data.DataColumn
        
        Private columnCフォルダ番号書式 As Global.System.Data.DataColumn
        
        Private columnCフォルダ名を連番化する As Global.System.Data.DataColumn
        
        Private columnC辞書を作成する As Global.System.Data.DataColumn
        
        Private columnC辞書名 As Global.System.Data.DataColumn
        
        Private columnC分割して辞書を作成する As Global.System.Data.DataColumn
        
        Private columnDataColumn1 As Global.System.Data.DataColumn
        
        Private columnC分離記号 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F複写"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名前Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名前
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 一括処理対象Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一括処理対象
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 抽出指定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column抽出指定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 元フォルダColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column元フォルダ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 先フォルダColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column先フォルダ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サブフォルダ処理Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサブフォルダ処理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 複写方式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column複写方式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 複写条件Column() As Global.System.Data.DataColumn
            Get
                Return Me.column複写条件
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 削除指定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column削除指定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bファイル番号書式Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBファイル番号書式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bファイル名を連番化するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBファイル名を連番化する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B辞書を作成するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB辞書を作成する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B辞書名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB辞書名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B分割して辞書を作成するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB分割して辞書を作成する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B分離記号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB分離記号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cフォルダ番号書式Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCフォルダ番号書式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cフォルダ名を連番化するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCフォルダ名を連番化する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C辞書を作成するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC辞書を作成する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C辞書名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC辞書名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C分割して辞書を作成するColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC分割して辞書を作成する
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataColumn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C分離記号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC分離記号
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 設定DataSet.F複写Row
            Get
                Return CType(Me.Rows(index),設定DataSet.F複写Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F複写RowChanging As 設定DataSet.F複写RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F複写RowChanged As 設定DataSet.F複写RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F複写RowDeleting As 設定DataSet.F複写RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F複写RowDeleted As 設定DataSet.F複写RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddF複写Row(ByVal row As 設定DataSet.F複写Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddF複写Row( _
                    ByVal ID As String,  _
                    ByVal 名前 As String,  _
                    ByVal 一括処理対象 As String,  _
                    ByVal 抽出指定 As String,  _
                    ByVal 元フォルダ As String,  _
                    ByVal 先フォルダ As String,  _
                    ByVal サブフォルダ処理 As Boolean,  _
                    ByVal 複写方式 As String,  _
                    ByVal 複写条件 As String,  _
                    ByVal 削除指定 As String,  _
                    ByVal Bファイル番号書式 As String,  _
                    ByVal Bファイル名を連番化する As String,  _
                    ByVal B辞書を作成する As Boolean,  _
                    ByVal B辞書名 As String,  _
                    ByVal B分割して辞書を作成する As Boolean,  _
                    ByVal B分離記号 As String,  _
                    ByVal Cフォルダ番号書式 As String,  _
                    ByVal Cフォルダ名を連番化する As Boolean,  _
                    ByVal C辞書を作成する As Boolean,  _
                    ByVal C辞書名 As String,  _
                    ByVal C分割して辞書を作成する As Boolean,  _
                    ByVal DataColumn1 As String,  _
                    ByVal C分離記号 As String,  _
                    ByVal D辞書ファイル As String,  _
                    ByVal D対象指定列 As String,  _
                    ByVal D置換指定列 As String) As 設定DataSet.F複写Row
            Dim rowF複写Row As F複写Row = CType(Me.NewRow,F複写Row)
            Dim columnValuesArray() As Object = New Object() {ID, 名前, 一括処理対象, 抽出指定, 元フォルダ, 先フォルダ, サブフォルダ処理, 複写方式, 複写条件, 削除指定, Bファイル番号書式, Bファイル名を連番化する, B辞書を作成する, B辞書名, B分割して辞書を作成する, B分離記号, Cフォルダ番号書式, Cフォルダ名を連番化する, C辞書を作成する, C辞書名, C分割して辞書を作成する, DataColumn1, C分離記号, D辞書ファイル, D対象指定列, D置換指定列}
            rowF複写Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowF複写Row)
            Return rowF複写Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As String) As 設定DataSet.F複写Row
            Return CType(Me.Rows.Find(New Object() {ID}),設定DataSet.F複写Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F複写DataTable = CType(MyBase.Clone,F複写DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F複写DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column名前 = MyBase.Columns("名前")
            Me.column一括処理対象 = MyBase.Columns("一括処理対象")
            Me.column抽出指定 = MyBase.Columns("抽出指定")
            Me.column元フォルダ = MyBase.Columns("元フォルダ")
            Me.column先フォルダ = MyBase.Columns("先フォルダ")
            Me.columnサブフォルダ処理 = MyBase.Columns("サブフォルダ処理")
            Me.column複写方式 = MyBase.Columns("複写方式")
            Me.column複写条件 = MyBase.Columns("複写条件")
            Me.column削除指定 = MyBase.Columns("削除指定")
            Me.columnBファイル番号書式 = MyBase.Columns("Bファイル番号書式")
            Me.columnBファイル名を連番化する = MyBase.Columns("Bファイル名を連番化する")
            Me.columnB辞書を作成する = MyBase.Columns("B辞書を作成する")
            Me.columnB辞書名 = MyBase.Columns("B辞書名")
            Me.columnB分割して辞書を作成する = MyBase.Columns("B分割して辞書を作成する")
            Me.columnB分離記号 = MyBase.Columns("B分離記号")
            Me.columnCフォルダ番号書式 = MyBase.Columns("Cフォルダ番号書式")
            Me.columnCフォルダ名を連番化する = MyBase.Columns("Cフォルダ名を連番化する")
            Me.columnC辞書を作成する = MyBase.Columns("C辞書を作成する")
            Me.columnC辞書名 = MyBase.Columns("C辞書名")
            Me.columnC分割して辞書を作成する = MyBase.Columns("C分割して辞書を作成する")
            Me.columnDataColumn1 = MyBase.Columns("DataColumn1")
            Me.columnC分離記号 = MyBase.Columns("C分離記号")
            Me.columnD辞書ファイル = MyBase.Columns("D辞書ファイル")
            Me.columnD対象指定列 = MyBase.Columns("D対象指定列")
            Me.columnD置換指定列 = MyBase.Columns("D置換指定列")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名前 = New Global.System.Data.DataColumn("名前", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名前)
            Me.column一括処理対象 = New Global.System.Data.DataColumn("一括処理対象", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一括処理対象)
            Me.column抽出指定 = New Global.System.Data.DataColumn("抽出指定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抽出指定)
            Me.column元フォルダ = New Global.System.Data.DataColumn("元フォルダ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column元フォルダ)
            Me.column先フォルダ = New Global.System.Data.DataColumn("先フォルダ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先フォルダ)
            Me.columnサブフォルダ処理 = New Global.System.Data.DataColumn("サブフォルダ処理", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサブフォルダ処理)
            Me.column複写方式 = New Global.System.Data.DataColumn("複写方式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column複写方式)
            Me.column複写条件 = New Global.System.Data.DataColumn("複写条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column複写条件)
            Me.column削除指定 = New Global.System.Data.DataColumn("削除指定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column削除指定)
            Me.columnBファイル番号書式 = New Global.System.Data.DataColumn("Bファイル番号書式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBファイル番号書式)
            Me.columnBファイル名を連番化する = New Global.System.Data.DataColumn("Bファイル名を連番化する", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBファイル名を連番化する)
            Me.columnB辞書を作成する = New Global.System.Data.DataColumn("B辞書を作成する", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB辞書を作成する)
            Me.columnB辞書名 = New Global.System.Data.DataColumn("B辞書名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB辞書名)
            Me.columnB分割して辞書を作成する = New Global.System.Data.DataColumn("B分割して辞書を作成する", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB分割して辞書を作成する)
            Me.columnB分離記号 = New Global.System.Data.DataColumn("B分離記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB分離記号)
            Me.columnCフォルダ番号書式 = New Global.System.Data.DataColumn("Cフォルダ番号書式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCフォルダ番号書式)
            Me.columnCフォルダ名を連番化する = New Global.System.Data.DataColumn("Cフォルダ名を連番化する", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCフォルダ名を連番化する)
            Me.columnC辞書を作成する = New Global.System.Data.DataColumn("C辞書を作成する", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC辞書を作成する)
            Me.columnC辞書名 = New Global.System.Data.DataColumn("C辞書名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC辞書名)
            Me.columnC分割して辞書を作成する = New Global.System.Data.DataColumn("C分割して辞書を作成する", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC分割して辞書を作成する)
            Me.columnDataColumn1 = New Global.System.Data.DataColumn("DataColumn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn1)
            Me.columnC分離記号 = New Global.System.Data.DataColumn("C分離記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC分離記号)
            Me.columnD辞書ファイル = New Global.System.Data.DataColumn("D辞書ファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD辞書ファイル)
            Me.columnD対象指定列 = New Global.System.Data.DataColumn("D対象指定列", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD対象指定列)
            Me.columnD置換指定列 = New Global.System.Data.DataColumn("D置換指定列", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD置換指定列)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column名前.DefaultValue = CType("New Setting",String)
            Me.column一括処理対象.DefaultValue = CType("true",String)
            Me.column抽出指定.DefaultValue = CType("*.*",String)
            Me.column元フォルダ.DefaultValue = CType("",String)
            Me.column先フォルダ.DefaultValue = CType("",String)
            Me.columnサブフォルダ処理.AllowDBNull = false
            Me.columnサブフォルダ処理.DefaultValue = CType(true,Boolean)
            Me.column複写方式.DefaultValue = CType("A:通常コピー",String)
            Me.column複写条件.DefaultValue = CType("無条件複写",String)
            Me.column削除指定.DefaultValue = CType("削除しない",String)
            Me.columnBファイル番号書式.DefaultValue = CType("000",String)
            Me.columnBファイル名を連番化する.DefaultValue = CType("true",String)
            Me.columnB辞書を作成する.DefaultValue = CType(true,Boolean)
            Me.columnB辞書名.DefaultValue = CType("@",String)
            Me.columnB分割して辞書を作成する.DefaultValue = CType(false,Boolean)
            Me.columnB分離記号.DefaultValue = CType(",",String)
            Me.columnCフォルダ番号書式.DefaultValue = CType("00",String)
            Me.columnCフォルダ名を連番化する.DefaultValue = CType(false,Boolean)
            Me.columnC辞書を作成する.DefaultValue = CType(false,Boolean)
            Me.columnC辞書名.DefaultValue = CType("@folderNames",String)
            Me.columnC分割して辞書を作成する.DefaultValue = CType(false,Boolean)
            Me.columnC分離記号.DefaultValue = CType(",",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewF複写Row() As 設定DataSet.F複写Row
            Return CType(Me.NewRow,F複写Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F複写Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F複写Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent F複写RowChanged(Me, New 設定DataSet.F複写RowChangeEvent(CType(e.Row,F複写Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent F複写RowChanging(Me, New 設定DataSet.F複写RowChangeEvent(CType(e.Row,F複写Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent F複写RowDeleted(Me, New 設定DataSet.F複写RowChangeEvent(CType(e.Row,F複写Row), e.Action))
        End Sub
        
    End Class
    
End Class

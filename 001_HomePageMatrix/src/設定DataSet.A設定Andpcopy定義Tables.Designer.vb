Option Strict Off
Option Explicit On

Partial Public Class 設定DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class A設定DataTable
        Inherits Global.System.Data.TypedTableBase(Of A設定Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column名前 As Global.System.Data.DataColumn
        
        Private column参照種別 As Global.System.Data.DataColumn
        
        Private column参照フォルダ As Global.System.Data.DataColumn
        
        Private column原型フォルダ As Global.System.Data.DataColumn
        
        Private column生成フォルダ As Global.System.Data.DataColumn
        
        Private column処理対象階層 As Global.System.Data.DataColumn
        
        Private column必要最小限更新 As Global.System.Data.DataColumn
        
        Private columnエラー中断モード As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column名前 = New Global.System.Data.DataColumn("名前", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名前)
            Me.column参照種別 = New Global.System.Data.DataColumn("参照種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column参照種別)
            Me.column参照フォルダ = New Global.System.Data.DataColumn("参照フォルダ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column参照フォルダ)
            Me.column原型フォルダ = New Global.System.Data.DataColumn("原型フォルダ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原型フォルダ)
            Me.column生成フォルダ = New Global.System.Data.DataColumn("生成フォルダ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生成フォルダ)
            Me.column処理対象階層 = New Global.System.Data.DataColumn("処理対象階層", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処理対象階層)
            Me.column必要最小限更新 = New Global.System.Data.DataColumn("必要最小限更新", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column必要最小限更新)
            Me.columnエラー中断モード = New Global.System.Data.DataColumn("エラー中断モード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエラー中断モード)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column名前.DefaultValue = CType("新規定義",String)
            Me.column名前.MaxLength = 50
            Me.column参照種別.DefaultValue = CType("*.*",String)
            Me.column参照フォルダ.MaxLength = 255
            Me.column原型フォルダ.MaxLength = 255
            Me.column生成フォルダ.MaxLength = 255
            Me.column処理対象階層.DefaultValue = CType("1:指定フォルダ単独",String)
            Me.column必要最小限更新.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewA設定Row() As A設定Row
            Return CType(Me.NewRow,A設定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New A設定Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(A設定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.A設定RowChangedEvent) Is Nothing) Then
                RaiseEvent A設定RowChanged(Me, New A設定RowChangeEvent(CType(e.Row,A設定Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.A設定RowChangingEvent) Is Nothing) Then
                RaiseEvent A設定RowChanging(Me, New A設定RowChangeEvent(CType(e.Row,A設定Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.A設定RowDeletedEvent) Is Nothing) Then
                RaiseEvent A設定RowDeleted(Me, New A設定RowChangeEvent(CType(e.Row,A設定Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.A設定RowDeletingEvent) Is Nothing) Then
                RaiseEvent A設定RowDeleting(Me, New A設定RowChangeEvent(CType(e.Row,A設定Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveA設定Row(ByVal row As A設定Row)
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
            attribute2.FixedValue = "A設定DataTable"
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
        
        Private Sub A設定DataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.処理対象階層Column.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pcopy定義DataTable
        Inherits Global.System.Data.TypedTableBase(Of pcopy定義Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column名前 As Global.System.Data.DataColumn
        
        Private columnReadFolder As Global.System.Data.DataColumn
        
        Private columnWriteFolder As Global.System.Data.DataColumn
        
        Private columnMarkFile As Global.System.Data.DataColumn
        
        Private column表示率 As Global.System.Data.DataColumn
        
        Private columnマーク位置 As Global.System.Data.DataColumn
        
        Private columnjpg品質 As Global.System.Data.DataColumn
        
        Private column作成画像種別 As Global.System.Data.DataColumn
        
        Private column縮小指示 As Global.System.Data.DataColumn
        
        Private column縮小枠 As Global.System.Data.DataColumn
        
        Private columnマークサイズ率 As Global.System.Data.DataColumn
        
        Private column補完方法 As Global.System.Data.DataColumn
        
        Private column拡大指定 As Global.System.Data.DataColumn
        
        Private column縮小枠型 As Global.System.Data.DataColumn
        
        Private column透かしマーク指示 As Global.System.Data.DataColumn
        
        Private columnサブフォルダも処理 As Global.System.Data.DataColumn
        
        Private column既存時 As Global.System.Data.DataColumn
        
        Private column一括処理対象 As Global.System.Data.DataColumn
        
        Private columnマーク位置横 As Global.System.Data.DataColumn
        
        Private columnマーク位置縦 As Global.System.Data.DataColumn
        
        Private columnExif複写 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pcopy定義"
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
        Public ReadOnly Property ReadFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReadFolder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WriteFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWriteFolder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarkFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property マーク位置Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマーク位置
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jpg品質Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjpg品質
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 作成画像種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column作成画像種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 縮小指示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column縮小指示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 縮小枠Column() As Global.System.Data.DataColumn
            Get
                Return Me.column縮小枠
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property マークサイズ率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマークサイズ率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 補完方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column補完方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 拡大指定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column拡大指定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 縮小枠型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column縮小枠型
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 透かしマーク指示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column透かしマーク指示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サブフォルダも処理Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサブフォルダも処理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 既存時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column既存時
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
        Public ReadOnly Property マーク位置横Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマーク位置横
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property マーク位置縦Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマーク位置縦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Exif複写Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExif複写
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pcopy定義Row
            Get
                Return CType(Me.Rows(index),pcopy定義Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pcopy定義RowChanging As pcopy定義RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pcopy定義RowChanged As pcopy定義RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pcopy定義RowDeleting As pcopy定義RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pcopy定義RowDeleted As pcopy定義RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addpcopy定義Row(ByVal row As pcopy定義Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addpcopy定義Row( _
                    ByVal ID As Integer,  _
                    ByVal 名前 As String,  _
                    ByVal ReadFolder As String,  _
                    ByVal WriteFolder As String,  _
                    ByVal MarkFile As String,  _
                    ByVal 表示率 As Integer,  _
                    ByVal マーク位置 As String,  _
                    ByVal jpg品質 As String,  _
                    ByVal 作成画像種別 As String,  _
                    ByVal 縮小指示 As Boolean,  _
                    ByVal 縮小枠 As Integer,  _
                    ByVal マークサイズ率 As String,  _
                    ByVal 補完方法 As String,  _
                    ByVal 拡大指定 As String,  _
                    ByVal 縮小枠型 As String,  _
                    ByVal 透かしマーク指示 As Boolean,  _
                    ByVal サブフォルダも処理 As Boolean,  _
                    ByVal 既存時 As String,  _
                    ByVal 一括処理対象 As Boolean,  _
                    ByVal マーク位置横 As Short,  _
                    ByVal マーク位置縦 As Short,  _
                    ByVal Exif複写 As Boolean) As pcopy定義Row
            Dim rowpcopy定義Row As pcopy定義Row = CType(Me.NewRow,pcopy定義Row)
            Dim columnValuesArray() As Object = New Object() {ID, 名前, ReadFolder, WriteFolder, MarkFile, 表示率, マーク位置, jpg品質, 作成画像種別, 縮小指示, 縮小枠, マークサイズ率, 補完方法, 拡大指定, 縮小枠型, 透かしマーク指示, サブフォルダも処理, 既存時, 一括処理対象, マーク位置横, マーク位置縦, Exif複写}
            rowpcopy定義Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpcopy定義Row)
            Return rowpcopy定義Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As pcopy定義Row
            Return CType(Me.Rows.Find(New Object() {ID}),pcopy定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pcopy定義DataTable = CType(MyBase.Clone,pcopy定義DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pcopy定義DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column名前 = MyBase.Columns("名前")
            Me.columnReadFolder = MyBase.Columns("ReadFolder")
            Me.columnWriteFolder = MyBase.Columns("WriteFolder")
            Me.columnMarkFile = MyBase.Columns("MarkFile")
            Me.column表示率 = MyBase.Columns("表示率")
            Me.columnマーク位置 = MyBase.Columns("マーク位置")
            Me.columnjpg品質 = MyBase.Columns("jpg品質")
            Me.column作成画像種別 = MyBase.Columns("作成画像種別")
            Me.column縮小指示 = MyBase.Columns("縮小指示")
            Me.column縮小枠 = MyBase.Columns("縮小枠")
            Me.columnマークサイズ率 = MyBase.Columns("マークサイズ率")
            Me.column補完方法 = MyBase.Columns("補完方法")
            Me.column拡大指定 = MyBase.Columns("拡大指定")
            Me.column縮小枠型 = MyBase.Columns("縮小枠型")
            Me.column透かしマーク指示 = MyBase.Columns("透かしマーク指示")
            Me.columnサブフォルダも処理 = MyBase.Columns("サブフォルダも処理")
            Me.column既存時 = MyBase.Columns("既存時")
            Me.column一括処理対象 = MyBase.Columns("一括処理対象")
            Me.columnマーク位置横 = MyBase.Columns("マーク位置横")
            Me.columnマーク位置縦 = MyBase.Columns("マーク位置縦")
            Me.columnExif複写 = MyBase.Columns("Exif複写")
        End Sub
        
    End Class
    
End Class

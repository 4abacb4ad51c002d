Option Strict Off
Option Explicit On

Partial Public Class 設定DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class A設定Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property エラー中断モード() As String
            Get
                Try 
                    Return CType(Me(Me.tableA設定.エラー中断モードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'A設定' にある列 'エラー中断モード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableA設定.エラー中断モードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名前Null() As Boolean
            Return Me.IsNull(Me.tableA設定.名前Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名前Null()
            Me(Me.tableA設定.名前Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is参照種別Null() As Boolean
            Return Me.IsNull(Me.tableA設定.参照種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set参照種別Null()
            Me(Me.tableA設定.参照種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is参照フォルダNull() As Boolean
            Return Me.IsNull(Me.tableA設定.参照フォルダColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set参照フォルダNull()
            Me(Me.tableA設定.参照フォルダColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原型フォルダNull() As Boolean
            Return Me.IsNull(Me.tableA設定.原型フォルダColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原型フォルダNull()
            Me(Me.tableA設定.原型フォルダColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生成フォルダNull() As Boolean
            Return Me.IsNull(Me.tableA設定.生成フォルダColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生成フォルダNull()
            Me(Me.tableA設定.生成フォルダColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is処理対象階層Null() As Boolean
            Return Me.IsNull(Me.tableA設定.処理対象階層Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set処理対象階層Null()
            Me(Me.tableA設定.処理対象階層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is必要最小限更新Null() As Boolean
            Return Me.IsNull(Me.tableA設定.必要最小限更新Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set必要最小限更新Null()
            Me(Me.tableA設定.必要最小限更新Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isエラー中断モードNull() As Boolean
            Return Me.IsNull(Me.tableA設定.エラー中断モードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setエラー中断モードNull()
            Me(Me.tableA設定.エラー中断モードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pcopy定義Row
        Inherits Global.System.Data.DataRow
        
        Private tablepcopy定義 As pcopy定義DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepcopy定義 = CType(Me.Table,pcopy定義DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepcopy定義.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepcopy定義.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名前() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.名前Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '名前' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.名前Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReadFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.ReadFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'ReadFolder' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.ReadFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WriteFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.WriteFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'WriteFolder' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.WriteFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarkFile() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.MarkFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'MarkFile' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.MarkFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示率() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.表示率Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '表示率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.表示率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マーク位置() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.マーク位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'マーク位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.マーク位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jpg品質() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.jpg品質Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'jpg品質' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.jpg品質Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 作成画像種別() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.作成画像種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '作成画像種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.作成画像種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 縮小指示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.縮小指示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '縮小指示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.縮小指示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 縮小枠() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.縮小枠Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '縮小枠' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.縮小枠Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マークサイズ率() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.マークサイズ率Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'マークサイズ率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.マークサイズ率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 補完方法() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.補完方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '補完方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.補完方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 拡大指定() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.拡大指定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '拡大指定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.拡大指定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 縮小枠型() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.縮小枠型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '縮小枠型' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.縮小枠型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 透かしマーク指示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.透かしマーク指示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '透かしマーク指示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.透かしマーク指示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サブフォルダも処理() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.サブフォルダも処理Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'サブフォルダも処理' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.サブフォルダも処理Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 既存時() As String
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.既存時Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '既存時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.既存時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一括処理対象() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.一括処理対象Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 '一括処理対象' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.一括処理対象Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マーク位置横() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.マーク位置横Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'マーク位置横' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.マーク位置横Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マーク位置縦() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.マーク位置縦Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'マーク位置縦' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.マーク位置縦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Exif複写() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepcopy定義.Exif複写Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pcopy定義' にある列 'Exif複写' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepcopy定義.Exif複写Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名前Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.名前Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名前Null()
            Me(Me.tablepcopy定義.名前Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReadFolderNull() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.ReadFolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReadFolderNull()
            Me(Me.tablepcopy定義.ReadFolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWriteFolderNull() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.WriteFolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWriteFolderNull()
            Me(Me.tablepcopy定義.WriteFolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarkFileNull() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.MarkFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarkFileNull()
            Me(Me.tablepcopy定義.MarkFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is表示率Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.表示率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set表示率Null()
            Me(Me.tablepcopy定義.表示率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isマーク位置Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.マーク位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setマーク位置Null()
            Me(Me.tablepcopy定義.マーク位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjpg品質Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.jpg品質Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjpg品質Null()
            Me(Me.tablepcopy定義.jpg品質Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is作成画像種別Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.作成画像種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set作成画像種別Null()
            Me(Me.tablepcopy定義.作成画像種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is縮小指示Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.縮小指示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set縮小指示Null()
            Me(Me.tablepcopy定義.縮小指示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is縮小枠Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.縮小枠Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set縮小枠Null()
            Me(Me.tablepcopy定義.縮小枠Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isマークサイズ率Null() As Boolean
            Return Me.IsNull(Me.tablepcopy定義.マークサイズ率Column)
        End Function
        
    End Class
    
End Class

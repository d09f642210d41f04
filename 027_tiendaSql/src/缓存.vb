' Keeps one shared cache of color data for the UI. It holds form background colors read from the
' TransString table, tag-color menu items read from TagColor, and the names of the public static
' Color properties. Create hands out a single instance built on first call under a lock. Each
' cache property refills its backing field by calling the matching 初始化 function whenever that
' field is Nothing or empty. GetColor reads through the form-color dictionary and adds colors
' found by the settings lookup. 单据详单类 is a plain holder of quantity, pack, box, price and grid-row
' values for one document line.
Imports System.Data.SqlClient

#Region "Singleton"

Namespace tienda_Sql

Public Class 缓存

    ''' <summary>
    ''' Stays Nothing until the first Create call builds the one instance.
    ''' </summary>
    Private Shared instance As 缓存
    Private Shared ReadOnly padlock As New Object()
    Private _窗体背景颜色 As New Dictionary(Of Object, Color)
    Private _颜色标签 As New List(Of ToolStripMenuItem)
    Private _颜色列表 As New List(Of String)
    ''' <summary>
    ''' True only while 初始化颜色标签 calls itself after seeding the table, so a second failure returns
    ''' the list so far instead of seeding and retrying again.
    ''' </summary>
    Private _颜色标签重试中 As Boolean

    Protected Sub New()
        Debug.WriteLine($"{DateTime.Now.ToLongTimeString}-----  初始化缓存 -----  ")
    End Sub

    Public Shared Function Create() As 缓存
        ' The lock makes the Nothing check and the creation one step, so two threads calling
        ' Create at once can't each build and receive a different instance.
        SyncLock padlock
            If instance Is Nothing Then
                instance = New 缓存()
            End If
        End SyncLock
        Return instance
    End Function

    ''' <summary>
    ''' 窗口背景颜色缓存
    ''' </summary>
    Friend Property 窗体背景颜色 As Dictionary(Of Object, Color)
        Get
            ' An empty dictionary counts as not loaded, so if no rows qualify the query runs again
            ' on every read.
            If _窗体背景颜色 Is Nothing OrElse _窗体背景颜色.Count = 0 Then
                全局调试.Log($"{DateTime.Now.ToLongTimeString}懒加载 窗体背景颜色", "", DORVOLIO.Enums.调试级别.调试)
                _窗体背景颜色 = 初始化窗体背景颜色()
            End If
            Return _窗体背景颜色
        End Get
        Set(value As Dictionary(Of Object, Color))
            _窗体背景颜色 = value
        End Set
    End Property

    Friend Function GetColor(窗体名称 As String, 默认颜色 As Color) As Color
        Try
            If 窗体背景颜色.ContainsKey(窗体名称) Then
                Return 窗体背景颜色(窗体名称)
            Else
                Dim 值 As String = DORVOLIO.vb.MsSQL.GetSettings(窗体名称, "TransString")
                ' "XXXX", empty and "Transparent" mean no color and fall through to 默认颜色; such
                ' names are not cached, so the settings lookup repeats on each later call.
                If 值 <> "XXXX" AndAlso 值 <> "" AndAlso 值 <> "Transparent" Then
                    Dim Fontclor As Color = Color.FromName(值)
                    窗体背景颜色.Add(窗体名称, Fontclor)
                    Return Fontclor
                End If
            End If
        Catch ex As Exception
        End Try
        ' Any exception from the settings lookup or the Add also ends here with the caller's
        ' default.
        Return 默认颜色
    End Function

    ''' <summary>
    ''' 颜色标签缓存
    ''' </summary>
    Public Property 颜色标签 As List(Of ToolStripMenuItem)
        Get
            If _颜色标签 Is Nothing OrElse _颜色标签.Count = 0 Then
                全局调试.Log($"{DateTime.Now.ToLongTimeString}懒加载 颜色标签", "", DORVOLIO.Enums.调试级别.调试)
                _颜色标签 = 初始化颜色标签()
            End If
            Return _颜色标签
        End Get
        Set(value As List(Of ToolStripMenuItem))
            _颜色标签 = value
        End Set
    End Property

    ''' <summary>
    ''' 颜色列表缓存
    ''' </summary>
    Friend Property 颜色列表 As List(Of String)
        Get
            If _颜色列表 Is Nothing OrElse _颜色列表.Count = 0 Then
                全局调试.Log($"{DateTime.Now.ToLongTimeString}懒加载 颜色列表", "", DORVOLIO.Enums.调试级别.调试)
                _颜色列表 = 初始化颜色列表()
            End If
            Return _颜色列表
        End Get
        Set(value As List(Of String))
            _颜色列表 = value
        End Set
    End Property

    ''' <summary>
    ''' 初始化 颜色标签缓存
    ''' </summary>
    Public Function 初始化颜色标签() As List(Of ToolStripMenuItem)
        '颜色标签
        Dim 颜色标签 As New List(Of ToolStripMenuItem)
        Try
            ' Ordering by byte length first puts short names ahead, so a one-character name such
            ' as '红' sorts before any longer name.
            Dim SQLSTR = "SELECT ColorID,Colorname,Colorvalue FROM [TagColor] Order by datalength(Colorname),Colorname"
            Dim cmd = New SqlCommand
            Dim conn As New SqlConnection(ConPublic.ConnectionString)
            Try
                conn.Open()
                cmd.Connection = conn
                cmd.CommandText = SQLSTR
                Dim rd As SqlDataReader = cmd.ExecuteReader
                While rd.Read()
                    Dim item As New ToolStripMenuItem("")
                    ' Each row becomes a menu item with no text; its back color shows the color,
                    ' and Tag keeps the HTML value string for callers to read back.
                    item.BackColor = ColorTranslator.FromHtml(rd("Colorvalue").ToString)
                    item.Tag = rd("Colorvalue").ToString
                    item.Checked = False
                    颜色标签.Add(item)
                End While
                rd.Close()
                conn.Close()
            Catch ex As Exception
                conn.Close()
                ' Any failure to read is treated as a missing table. The table is created and four
                ' colors are seeded, each guarded by if not exists so repeated seeding adds no
                ' duplicates. Then the read is retried once with the flag set.
                If _颜色标签重试中 Then Return 颜色标签
                SQL_quiry1("CREATE Table TagColor (
    [ColorID] Integer Not NULL PRIMARY KEY  IDENTITY(1, 1),
	[Colorname] nvarchar(128) Not NULL,
    [Colorvalue] nvarchar(128) Not NULL);", False, False)
                SQL_quiry1("if not exists(select * from TagColor where Colorname='红')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('红','#ff0000')", False, False)
                SQL_quiry1("if not exists(select * from TagColor where Colorname='蓝')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('蓝','#0080ff')", False, False)
                SQL_quiry1("if not exists(select * from TagColor where Colorname='黄')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('黄','#ffff00')", False, False)
                SQL_quiry1("if not exists(select * from TagColor where Colorname='绿')  INSERT INTO [TagColor] (Colorname,Colorvalue) VALUES ('绿','#00ff40')", False, False)
                _颜色标签重试中 = True
                Try
                    Return 初始化颜色标签()
                Finally
                    ' Clearing the flag in Finally lets a later call seed and retry again even if
                    ' the retry threw.
                    _颜色标签重试中 = False
                End Try
            End Try
        Catch ex As Exception
        End Try
        Return 颜色标签
    End Function

    ''' <summary>
    ''' 初始化 窗体背景颜色缓存，
    ''' </summary>
    Public Function 初始化窗体背景颜色() As Dictionary(Of Object, Color)
        Dim 颜色表 As New Dictionary(Of Object, Color)
        Try
            ' Only rows whose String1 ends in "BG" load; String1 becomes the key and String2 the
            ' color name.
            Dim SQLSTR = "SELECT ID,String2,String1 from TransString where String1 like '%BG'"
            Dim cmd = New SqlCommand
            Dim conn As New SqlConnection(ConPublic.ConnectionString)
            Try
                conn.Open()
                cmd.Connection = conn
                cmd.CommandText = SQLSTR
                Dim rd As SqlDataReader = cmd.ExecuteReader
                While rd.Read()
                    If rd("String2").ToString <> "XXXX" AndAlso rd("String2").ToString <> "" AndAlso rd("String2").ToString <> "Transparent" Then
                        Try
                            Dim Fontclor As Color = Color.FromName(rd("String2").ToString)
                            颜色表.Add(rd("String1").ToString, Fontclor)
                        Catch ex As Exception
                            ' A row whose Add throws, such as a second row with the same String1,
                            ' is deleted by its ID.
                            SQL_quiry1($"delete from TransString where ID= {rd("ID").ToString}", False, False)
                        End Try
                    End If
                End While
                rd.Close()
                conn.Close()
            Catch ex As Exception
            Finally
                conn.Close()
            End Try
        Catch ex As Exception
        End Try
        Return 颜色表
    End Function

    ''' <summary>
    ''' 初始化 颜色列表
    ''' </summary>
    Public Function 初始化颜色列表() As List(Of String)
        Dim ColorList As New List(Of String)
        Dim myColorProperties As Reflection.PropertyInfo
        ' The public static properties of Color are its named colors; Transparent is left out, as
        ' GetColor also treats it as no color.
        For Each myColorProperties In GetType(System.Drawing.Color).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public)
            If myColorProperties.Name <> "Transparent" Then '排除透明颜色
                ColorList.Add(myColorProperties.Name)
            End If
        Next
        Return ColorList
    End Function

    ''' <summary>
    ''' Plain stored values with no loading or checks.
    ''' </summary>
    Public Property dbname() As String
    Public Property ddns() As String
    Public Property ip() As String

End Class
End Namespace
#End Region

#Region "具体资料类"

Namespace tienda_Sql
''' <summary>
''' Holds the values of one document line; fields start at their type defaults until assigned.
''' </summary>
Public Class 单据详单类
    '不可以串改在读时未赋值会出错区分单元详情不同字段
    Friend 数量 As Decimal
    Friend 数量整 As Integer
    Friend 包数 As Integer
    Friend 装包数 As Decimal
    Friend 商品资料装包数 As Integer
    Friend 箱数 As Integer
    Friend 装箱数 As Decimal
    Friend 商品资料装箱数 As Integer
    Friend 品名 As String
    Friend 商品ID As String
    Friend 编号 As String
    Friend 单价 As Decimal
    Friend 单价2 As Decimal
    Friend isReadOnly As Boolean

    ''' <summary>
    ''' Cells of the document grid row this line came from; 商品行 holds the matching product row's
    ''' cells.
    ''' </summary>
    Friend 单据行 As DataGridViewCellCollection
    Friend 商品行 As DataGridViewCellCollection
End Class
End Namespace
#End Region

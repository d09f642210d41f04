' Contract exposing a list of menu items and an array of dictionaries.
Namespace tienda_Sql
Public Interface I缓存
  Property 颜色标签 As List(Of ToolStripMenuItem)
  Property 窗体背景颜色() As Dictionary(Of Object, Object)()
End Interface
End Namespace

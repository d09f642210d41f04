Imports System.Reflection

''' <summary>
''' Reads or sets a property of an object by its name.
''' </summary>
Public Class Reflections
    ''' <summary>
    ''' With 设置 the property named 属性 takes 值 (converted to its type) and 值 comes back;
    ''' without it the property's value comes back.
    ''' </summary>
    Public Shared Function 通过反射获取设置属性值(对象 As Object, 属性 As Object, Optional 值 As Object = Nothing, Optional 设置 As Boolean = False) As Object
        Dim p As PropertyInfo = 对象.GetType().GetProperty(CStr(属性))
        If Not 设置 Then Return p.GetValue(对象, Nothing)
        If 值 IsNot Nothing AndAlso Not p.PropertyType.IsInstanceOfType(值) Then 值 = Convert.ChangeType(值, p.PropertyType)
        p.SetValue(对象, 值, Nothing)
        Return 值
    End Function
End Class

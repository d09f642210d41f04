Imports System.ComponentModel
Imports System.Globalization
Imports System.Reflection

Namespace tienda_Sql
    ''' <summary>
    ''' The forms' language and screen-scale helper: ChangeLanguage applies a form's own resources
    ''' in another culture (MenuChangeLanguage calls it before the texts are translated),
    ''' HiDpiForeachPanelControls fits the grids of a form to the screen's DPI, EnableFormatting and
    ''' BindCheckState give a form's bindings what Windows' binding does and Mono's does not, and
    ''' ValidateActiveControl is the Validate of the forms whose tool-strip saves call it.
    ''' </summary>
    Friend Module ClassLanguageHelper

        ''' <summary>
        ''' Applies the resources of the form's class (its .resx) in the given culture to the form,
        ''' its controls and the items of its tool strips, as the designer applied them at creation.
        ''' </summary>
        Public Sub ChangeLanguage(formA As Form, gstrAppCulture As String)
            Dim culture As New CultureInfo(If(gstrAppCulture, ""))
            Dim resources As New ComponentResourceManager(formA.GetType())
            resources.ApplyResources(formA, "$this", culture)
            ApplyToControls(formA.Controls, resources, culture)
        End Sub

        Private Sub ApplyToControls(controls As Control.ControlCollection, resources As ComponentResourceManager, culture As CultureInfo)
            For Each c As Control In controls
                resources.ApplyResources(c, c.Name, culture)
                Dim strip = TryCast(c, ToolStrip)
                If strip IsNot Nothing Then ApplyToItems(strip.Items, resources, culture)
                ApplyToControls(c.Controls, resources, culture)
            Next
        End Sub

        Private Sub ApplyToItems(items As ToolStripItemCollection, resources As ComponentResourceManager, culture As CultureInfo)
            For Each item As ToolStripItem In items
                resources.ApplyResources(item, item.Name, culture)
                Dim dropDown = TryCast(item, ToolStripDropDownItem)
                If dropDown IsNot Nothing Then ApplyToItems(dropDown.DropDownItems, resources, culture)
            Next
        End Sub

        ''' <summary>
        ''' Grids do not scale their row and header heights with the form: on a screen above 96 DPI
        ''' each DataGridView under the control gets them scaled by the screen's DPI / 96.
        ''' </summary>
        Public Sub HiDpiForeachPanelControls(Controls1 As Control)
            Dim rate As Single
            Using g = Controls1.CreateGraphics()
                rate = g.DpiY / 96.0F
            End Using
            If rate <= 1.0F Then Return
            ScaleGrids(Controls1, rate)
        End Sub

        Private Sub ScaleGrids(parent As Control, rate As Single)
            For Each c As Control In parent.Controls
                Dim dgv = TryCast(c, DataGridView)
                If dgv IsNot Nothing Then
                    dgv.RowTemplate.Height = CInt(dgv.RowTemplate.Height * rate)
                    dgv.ColumnHeadersHeight = CInt(dgv.ColumnHeadersHeight * rate)
                End If
                ScaleGrids(c, rate)
            Next
        End Sub

        ''' <summary>
        ''' Mono's Binding drops the formattingEnabled of its constructor, which each designer binding passes as True: a
        ''' value that its control can't show (a NULL date or number) then throws out of the push and stops the bindings
        ''' after it, where Windows' binding leaves that control as it is. Sets it again on each binding of the control
        ''' and of the controls in it, with Windows' way back of an empty text into a number or a date: NULL, and of a
        ''' spinner's Decimal into a nullable number: that number (Mono's could convert neither, and the form could not be
        ''' closed). An empty text that a NULL text field showed stays NULL: Mono's binding writes back each box it
        ''' validates, Windows' only the boxes changed since they showed.
        ''' </summary>
        Public Sub EnableFormatting(parent As Control)
            For Each b As Binding In parent.DataBindings
                b.FormattingEnabled = True
                AddHandler b.Parse, Sub(s, ev)
                                        Dim number = Nullable.GetUnderlyingType(ev.DesiredType)
                                        If TypeOf ev.Value Is Decimal AndAlso number IsNot Nothing Then ev.Value = Convert.ChangeType(ev.Value, number) : Return
                                        If Not Equals(ev.Value, "") Then Return
                                        If ev.DesiredType IsNot GetType(String) Then ev.Value = Nothing : Return
                                        Dim row = b.BindingManagerBase.Current
                                        Dim held = TypeDescriptor.GetProperties(row)(b.BindingMemberInfo.BindingField).GetValue(row)
                                        If held Is Nothing OrElse IsDBNull(held) Then ev.Value = held
                                    End Sub
            Next
            For Each c As Control In parent.Controls
                EnableFormatting(c)
            Next
        End Sub

        ''' <summary>
        ''' A CheckBox bound on CheckState to a Boolean shows NULL undecided and True / False checked or not, and writes
        ''' back True / False (undecided: NULL), as Windows' binding does. Mono's converts neither way: a stored True
        ''' showed unticked, and at closing the way back failed, so the form could not be closed.
        ''' </summary>
        Public Sub BindCheckState(box As CheckBox)
            Dim b = box.DataBindings("CheckState")
            b.NullValue = CheckState.Indeterminate
            AddHandler b.Format, Sub(s, ev) If TypeOf ev.Value Is Boolean Then ev.Value = If(CBool(ev.Value), CheckState.Checked, CheckState.Unchecked)
            AddHandler b.Parse, Sub(s, ev) If TypeOf ev.Value Is CheckState Then ev.Value = If(CType(ev.Value, CheckState) = CheckState.Indeterminate, Nothing, CObj(CType(ev.Value, CheckState) = CheckState.Checked))
        End Sub

        ''' <summary>
        ''' What Windows' Validate does for the form's active control, and Mono's does not (it only logs "not yet
        ''' implemented"): a grid's cell still in edit is committed to its row, a bound box's text written to its
        ''' source. A tool-strip save calls the form's Validate before its EndEdit, with the typed value still in its
        ''' control (the item takes no focus); the forms of such saves shadow Validate with this. It also writes back
        ''' what Windows' EndEdit writes first and Mono's does not: each bound control's value that changed since its
        ''' binding showed it (a total the code put into its label, a note added to a box).
        ''' </summary>
        Public Function ValidateActiveControl(formA As ContainerControl) As Boolean
            Dim c = formA.ActiveControl
            Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                c = CType(c, ContainerControl).ActiveControl
            Loop
            Do Until c Is Nothing OrElse c Is formA
                If TypeOf c Is DataGridView Then CType(c, DataGridView).EndEdit()
                For Each b As Binding In c.DataBindings
                    b.WriteValue()
                Next
                c = c.Parent
            Loop
            WriteChangedBindings(formA)
            Return formA.Validate()
        End Function

        ''' <summary>Mono's Binding keeps the value it last showed in its control, or took from it, in its field data.</summary>
        Private ReadOnly ShownValue As FieldInfo = GetType(Binding).GetField("data", BindingFlags.NonPublic Or BindingFlags.Instance)

        ''' <summary>
        ''' Writes to its row each binding under parent whose control's value is no longer the one its binding showed;
        ''' a value that does not parse stays out, as on Windows. Windows' Binding has no such field: its EndEdit does it.
        ''' </summary>
        Private Sub WriteChangedBindings(parent As Control)
            If ShownValue Is Nothing Then Return
            For Each c As Control In parent.Controls
                For Each b As Binding In c.DataBindings
                    Dim value = TypeDescriptor.GetProperties(c)(b.PropertyName).GetValue(c)
                    Dim shown = ShownValue.GetValue(b)
                    ' A binding that showed Nothing left the control its own empty value (an empty text, a date of its own).
                    If shown Is Nothing Then shown = If(TypeOf value Is String, "", value)
                    If b.IsBinding AndAlso value IsNot Nothing AndAlso Not Equals(value, shown) Then
                        Try
                            b.WriteValue()
                        Catch ex As Exception
                        End Try
                    End If
                Next
                WriteChangedBindings(c)
            Next
        End Sub
    End Module
End Namespace

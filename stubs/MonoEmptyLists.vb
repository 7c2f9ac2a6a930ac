' Stand-in for what the .NET Framework's data binding does and Mono's does not when a BindingSource's list
' becomes empty (a filter that matches no row, a parent row with no child rows): the controls bound to it show
' the empty value, and a BindingSource over a relation of it shows no child rows. Mono leaves the last row's
' values in the controls and keeps the last parent row's children. It also starts a child list at its first row
' when its parent row changes, as .NET does: Mono keeps the child's position, and its grid then fails on a
' shorter child list. After a delete the row that took the deleted row's place is current, as on .NET: Mono's
' grid moves the list one row further.
Imports System.ComponentModel

Friend Module MonoEmptyLists

    ''' <summary>Makes every BindingSource that the form's controls are bound to follow an empty list and a new parent row.</summary>
    Public Sub Follow(ByVal form As Control)
        Dim sources = Bindings(form).Select(Function(b) TryCast(b.DataSource, BindingSource)).Where(Function(s) s IsNot Nothing).Distinct().ToList()
        For Each source In sources
            Dim list = source
            AddHandler list.ListChanged, Sub(sender, e)
                                             ' Mono's grid moves on from a deleted current row one row too far.
                                             If e.ListChangedType = ListChangedType.ItemDeleted AndAlso list.Position = e.NewIndex + 1 Then list.Position = e.NewIndex
                                             If list.Count > 0 Then Return
                                             ' A child BindingSource reads its list again (EndInit), now from no parent row.
                                             For Each child In sources.Where(Function(s) s.DataSource Is list)
                                                 CType(child, ISupportInitialize).BeginInit()
                                                 CType(child, ISupportInitialize).EndInit()
                                             Next
                                             For Each b In Bindings(form).Where(Function(x) x.DataSource Is list)
                                                 Dim p = TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
                                                 p.SetValue(b.Control, If(p.PropertyType Is GetType(String), "", If(p.PropertyType Is GetType(CheckState), CObj(CheckState.Indeterminate), Nothing)))
                                             Next
                                         End Sub
            ' CurrentChanged comes before the child BindingSources read their new list.
            AddHandler list.CurrentChanged, Sub(sender, e)
                                                For Each child In sources.Where(Function(s) s.DataSource Is list)
                                                    child.Position = 0
                                                Next
                                            End Sub
        Next
    End Sub

    Private Function Bindings(ByVal parent As Control) As IEnumerable(Of Binding)
        Return parent.DataBindings.Cast(Of Binding)().Concat(parent.Controls.Cast(Of Control)().SelectMany(AddressOf Bindings))
    End Function
End Module

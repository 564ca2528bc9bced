''' <summary>
''' Places where Mono's data binding differs from .NET's, which the forms were written for.
''' </summary>
Public Module BindingUpdate
    ''' <summary>
    ''' .NET's CurrencyManager.EndCurrentEdit pulls every bound control's value into the current row;
    ''' Mono's pulls none, so a value typed or set in code without leaving the control never reaches
    ''' the row. The data entry forms have their bindings write on each change instead.
    ''' </summary>
    Public Sub WriteOnChange(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                ' An emptied box holds no value, as .NET's formatting reads it; Mono would parse "" into
                ' the column's type and fail, which also stops a new row's empty values being shown.
                ' Text that does not parse leaves the row's value, as .NET's formatting binding does;
                ' Mono's throws from the control's change event.
                AddHandler b.Parse, Sub(sender As Object, e As ConvertEventArgs)
                                        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then e.Value = DBNull.Value
                                        If TypeOf e.Value Is String AndAlso Not ComponentModel.TypeDescriptor.GetConverter(e.DesiredType).IsValid(e.Value) Then
                                            e.Value = CType(b.BindingManagerBase.Current, DataRowView)(b.BindingMemberInfo.BindingField)
                                        End If
                                    End Sub
                ' A list box has no change event of SelectedItem to write on; and where the row holds no
                ' value, Mono keeps the old selection (.NET clears it), which then never reaches the row.
                If TypeOf c Is ListBox Then
                    Dim box As ListBox = CType(c, ListBox)
                    AddHandler box.SelectedIndexChanged, Sub() b.WriteValue()
                    AddHandler b.Format, Sub(sender As Object, e As ConvertEventArgs)
                                             If IsDBNull(e.Value) OrElse e.Value Is Nothing Then box.SelectedIndex = -1
                                         End Sub
                End If
            Next
            WriteOnChange(c)
        Next
    End Sub

    ''' <summary>
    ''' .NET's BindingSource.AddNew makes the new row current; Mono's leaves the position where it was
    ''' once the list holds a row. Mono's list also reports a committed new row as added again, and
    ''' Mono's grid then shows an extra empty row, and it takes no current row when an empty list
    ''' gets its first; rebinding after each added row keeps the grid to the list.
    ''' </summary>
    Public Sub FollowAddNew(ByVal source As BindingSource)
        AddHandler source.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                           If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso source.Position <> e.NewIndex Then
                                               source.Position = e.NewIndex
                                           End If
                                           If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then source.ResetBindings(False)
                                       End Sub
        ' A date or number box cannot show "no value" and keeps what it showed; .NET's EndCurrentEdit
        ' takes that into the new row, Mono's does not, so it is taken as the new row comes up.
        AddHandler source.CurrentChanged, Sub()
                                              Dim row As DataRowView = TryCast(source.Current, DataRowView)
                                              If row Is Nothing OrElse Not row.IsNew Then Exit Sub
                                              For Each b As Binding In source.CurrencyManager.Bindings
                                                  If b.PropertyName = "Value" Then b.WriteValue()
                                              Next
                                          End Sub
    End Sub
End Module

''' <summary>
''' Mono's Validate and EndEdit leave the bound boxes' text out of the row; Save writes it as .NET
''' does. Mono writes an empty box as "", where .NET writes the binding's null value, which a
''' required column refuses.
''' </summary>
Friend Module BoundBoxes

    Friend Sub WriteValues(source As BindingSource)
        For Each b As Binding In source.CurrencyManager.Bindings
            b.WriteValue()
            If b.Control.Text = "" AndAlso source.Current IsNot Nothing Then source.Current(b.BindingMemberInfo.BindingField) = b.DataSourceNullValue
        Next
    End Sub
End Module

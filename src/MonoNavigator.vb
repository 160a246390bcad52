' Mono's BindingSource.AddNew stays on the current entry, and Mono's BindingNavigator takes no typed
' position and acts without validating the focused box: both views' navigators get these mends here.
Friend Module MonoNavigator

    Friend Sub Mend(ByVal navigator As BindingNavigator)
        Dim source As BindingSource = navigator.BindingSource
        ' A mouse click raises ItemClicked before the item's own Click moves, adds or deletes.
        AddHandler navigator.ItemClicked, Sub(sender As Object, e As ToolStripItemClickedEventArgs) navigator.FindForm().ValidateChildren()
        AddHandler source.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                           If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then source.Position = e.NewIndex
                                       End Sub
        AddHandler CType(navigator.PositionItem, ToolStripTextBox).KeyDown, Sub(sender As Object, e As KeyEventArgs)
                                                                               Dim position As Integer
                                                                               If e.KeyCode = Keys.Enter AndAlso Integer.TryParse(navigator.PositionItem.Text, position) Then source.Position = position - 1
                                                                           End Sub
    End Sub
End Module

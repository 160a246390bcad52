' Stand-in for the Visual Basic Power Packs DataRepeater, which can't be had here. It shows its
' ItemTemplate once, for the current entry of the list its controls are bound to; the form's
' navigator moves between the entries.

Public Class DataRepeater
    Inherits Panel

    Private Shared ReadOnly BlankImage As Image = New Bitmap(1, 1)
    Private ReadOnly _itemTemplate As New Panel

    Public Sub New()
        AddHandler Me._itemTemplate.ControlAdded, AddressOf Me.ItemTemplate_ControlAdded
        Me.Controls.Add(Me._itemTemplate)
    End Sub

    Public ReadOnly Property ItemTemplate() As Panel
        Get
            Return Me._itemTemplate
        End Get
    End Property

    Private Sub ItemTemplate_ControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
        AddHandler e.Control.DataBindings.CollectionChanged, AddressOf Me.DataBindings_CollectionChanged
    End Sub

    Private Sub DataBindings_CollectionChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        Dim binding As Binding = TryCast(e.Element, Binding)
        If e.Action = CollectionChangeAction.Add AndAlso binding IsNot Nothing AndAlso binding.PropertyName = "Image" Then
            AddHandler binding.Format, AddressOf FormatImage
        End If
    End Sub

    ' Mono's Binding throws casting DBNull to Image for an entry without a picture: show a blank one.
    Private Shared Sub FormatImage(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is DBNull Then e.Value = BlankImage
    End Sub
End Class

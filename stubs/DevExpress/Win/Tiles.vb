' Stand-in for the tile control of DevExpress.XtraEditors (DevExpress WinForms): TileControl,
' TileGroup, TileItem and TileItemElement. Each tile is a flat Windows Forms button in a flow
' panel; a click selects the tile and raises the tile's ItemClick.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum TileItemSize
        Medium
        Wide
    End Enum

    Public Class TileItemEventArgs
        Inherits EventArgs
    End Class

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    Public Class TileControl
        Inherits FlowLayoutPanel

        Private Const TileSide As Integer = 120
        Private Const TileGap As Integer = 4
        Private ReadOnly mTiles As New Dictionary(Of TileItem, Button)
        Private ReadOnly mTip As New ToolTip()
        Private mSelectedItem As TileItem

        Public Sub New()
            AutoScroll = True
            Padding = New Padding(TileGap * 4)
            AddHandler Groups.CollectionChanged, AddressOf Groups_CollectionChanged
            AddHandler AppearanceItem.Normal.Changed, Sub(sender, e) StyleTiles()
            AddHandler AppearanceText.Changed, Sub(sender, e) StyleTiles()
        End Sub

        Public ReadOnly Property Groups As New ObservableCollection(Of TileGroup)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property AppearanceText As New AppearanceObject

        ''' <summary>
        ''' AllowDrag and DragSize are only kept, and tiles cannot be dragged here, unlike
        ''' DevExpress, where AllowDrag lets the user move tiles.
        ''' </summary>
        Public Property AllowDrag As Boolean
        Public Property DragSize As Size
        Public Property AllowItemHover As Boolean
        Public Property AllowSelectedItem As Boolean
        ''' <summary>The highest tile Id handed out so far.</summary>
        Public Property MaxId As Integer

        Public Property SelectedItem As TileItem
            Get
                Return mSelectedItem
            End Get
            Set(value As TileItem)
                mSelectedItem = value
                StyleTiles()
            End Set
        End Property

        Private Sub Groups_CollectionChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            If e.NewItems IsNot Nothing Then
                For Each group As TileGroup In e.NewItems
                    group.Control = Me
                Next
            End If
            BuildTiles()
        End Sub

        ''' <summary>Makes one button for each tile of each group, in order.</summary>
        Friend Sub BuildTiles()
            SuspendLayout()
            For Each tile As Button In mTiles.Values
                Controls.Remove(tile)
                tile.Dispose()
            Next
            mTiles.Clear()
            For Each group As TileGroup In Groups
                For Each item As TileItem In group.Items
                    If mTiles.ContainsKey(item) Then Continue For
                    Dim tile As New Button With {
                        .FlatStyle = FlatStyle.Flat,
                        .ForeColor = Color.White,
                        .Margin = New Padding(TileGap),
                        .TextImageRelation = TextImageRelation.ImageAboveText,
                        .UseMnemonic = False,
                        .Tag = item}
                    AddHandler tile.Click, AddressOf Tile_Click
                    mTiles.Add(item, tile)
                    Controls.Add(tile)
                    SizeTile(item)
                    StyleTile(item)
                Next
            Next
            ResumeLayout()
        End Sub

        Private Sub StyleTiles()
            For Each item As TileItem In mTiles.Keys
                StyleTile(item)
            Next
        End Sub

        ''' <summary>
        ''' Sizes the button of a tile. Only when it is made or its ItemSize changes, so that the
        ''' form's auto-scaling of the buttons stays.
        ''' </summary>
        Friend Sub SizeTile(item As TileItem)
            Dim tile As Button = Nothing
            If Not mTiles.TryGetValue(item, tile) Then Return
            tile.Size = New Size(If(item.ItemSize = TileItemSize.Wide, 2 * TileSide + 2 * TileGap, TileSide), TileSide)
        End Sub

        ''' <summary>Puts the text, image, colours and tooltip of a tile on its button.</summary>
        Friend Sub StyleTile(item As TileItem)
            Dim tile As Button = Nothing
            If Not mTiles.TryGetValue(item, tile) Then Return
            Dim lines As New List(Of String)
            tile.Image = Nothing
            ' The element texts are stacked as lines of one button text, with only "<br>" turned
            ' into a line break. Only the first element image that is set is shown. DevExpress
            ' instead places each element on the tile by its own alignment.
            For Each element As TileItemElement In item.Elements
                lines.Add(element.Text.Replace("<br>", Environment.NewLine))
                If tile.Image Is Nothing Then tile.Image = element.Image
            Next
            tile.Text = String.Join(Environment.NewLine, lines)
            With AppearanceItem.Normal
                If .Options.UseBackColor Then tile.BackColor = .BackColor
                tile.FlatAppearance.MouseOverBackColor = If(AllowItemHover, ControlPaint.Light(tile.BackColor), tile.BackColor)
                Dim selected As Boolean = AllowSelectedItem AndAlso item Is mSelectedItem
                tile.FlatAppearance.BorderSize = If(selected, 3, 1)
                tile.FlatAppearance.BorderColor = If(selected, SystemColors.Highlight, If(.Options.UseBorderColor, .BorderColor, tile.BackColor))
            End With
            AppearanceText.ApplyTo(tile)
            mTip.SetToolTip(tile, If(item.SuperTip Is Nothing, "", item.SuperTip.ToText()))
        End Sub

        Private Sub Tile_Click(sender As Object, e As EventArgs)
            Dim item As TileItem = CType(CType(sender, Button).Tag, TileItem)
            If AllowSelectedItem Then SelectedItem = item
            item.RaiseItemClick()
        End Sub
    End Class

    Public Class TileGroup
        Public Sub New()
            AddHandler Items.CollectionChanged, AddressOf Items_CollectionChanged
        End Sub

        Public ReadOnly Property Items As New ObservableCollection(Of TileItem)
        Public Property Name As String = ""
        Public Property Text As String = ""

        Friend Property Control As TileControl

        Private Sub Items_CollectionChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            If e.NewItems IsNot Nothing Then
                For Each item As TileItem In e.NewItems
                    item.Group = Me
                Next
            End If
            Control?.BuildTiles()
        End Sub
    End Class

    Public Class TileItem
        Public Event ItemClick(sender As Object, e As TileItemEventArgs)

        Private mItemSize As TileItemSize
        Private mSuperTip As SuperToolTip

        Public Sub New()
            AddHandler Elements.CollectionChanged, AddressOf Elements_CollectionChanged
        End Sub

        Public ReadOnly Property Elements As New ObservableCollection(Of TileItemElement)
        Public Property Id As Integer
        Public Property Name As String = ""

        Public Property ItemSize As TileItemSize
            Get
                Return mItemSize
            End Get
            Set(value As TileItemSize)
                mItemSize = value
                Group?.Control?.SizeTile(Me)
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return mSuperTip
            End Get
            Set(value As SuperToolTip)
                mSuperTip = value
                Restyle()
            End Set
        End Property

        Private Sub Elements_CollectionChanged(sender As Object, e As NotifyCollectionChangedEventArgs)
            If e.NewItems IsNot Nothing Then
                For Each element As TileItemElement In e.NewItems
                    element.Item = Me
                Next
            End If
            Restyle()
        End Sub

        ''' <summary>The group that holds the tile.</summary>
        Friend Property Group As TileGroup

        ''' <summary>Shows a change of the tile on its button, once it is on a tile control.</summary>
        Friend Sub Restyle()
            Group?.Control?.StyleTile(Me)
        End Sub

        Friend Sub RaiseItemClick()
            RaiseEvent ItemClick(Me, New TileItemEventArgs())
        End Sub
    End Class

    ''' <summary>A text and image of a tile; "&lt;br&gt;" in the text breaks the line.</summary>
    Public Class TileItemElement
        Private mText As String = ""
        Private mImage As Image

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = If(value, "")
                Item?.Restyle()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value
                Item?.Restyle()
            End Set
        End Property

        Friend Property Item As TileItem
    End Class

End Namespace

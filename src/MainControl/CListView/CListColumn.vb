' Describes list view columns by number, title, width, alignment and visibility, and keeps them in
' a typed collection that can be copied and compared. Each column builds its own ColumnHeader once
' at construction, while AddColumn puts a fresh header into a ListView's columns only when the
' column is visible. Copies at both levels are shallow: a copied column shares its ColumnHeader,
' and a copied collection holds the same column objects.
Namespace MainControl.CListView
    Public Class CListColumn

        Private myHeaderTitle As String
        Private myColumnWidth As Integer
        Private myTitleAlignment As HorizontalAlignment
        Private myColumnHeader As ColumnHeader
        Private myItemNo As Integer
        Private myColumnVisible As Boolean

        Public Property HeaderTitle() As String
            Get
                Return myHeaderTitle
            End Get
            Set(ByVal strTitle As String)
                myHeaderTitle = strTitle
            End Set
        End Property

        Public Property ColumnWidth() As Integer
            Get
                Return myColumnWidth
            End Get
            Set(ByVal strTitle As Integer)
                myColumnWidth = strTitle
            End Set
        End Property

        Public Property TitleAlignment() As HorizontalAlignment
            Get
                Return myTitleAlignment
            End Get
            Set(ByVal objTitleAlignment As HorizontalAlignment)
                myTitleAlignment = objTitleAlignment
            End Set
        End Property

        Public Property ColumnHeader() As ColumnHeader
            Get
                Return myColumnHeader
            End Get
            Set(ByVal objColumnHeader As ColumnHeader)
                myColumnHeader = objColumnHeader
            End Set
        End Property

        Public Property ColumnVisible() As Boolean
            Get
                Return myColumnVisible
            End Get
            Set(ByVal blnVisible As Boolean)
                myColumnVisible = blnVisible
            End Set
        End Property

        Public Property ItemNo() As Integer
            Get
                Return myItemNo
            End Get
            Set(ByVal intItemNo As Integer)
                myItemNo = intItemNo
            End Set
        End Property

        Public Sub New(ByVal intItemNo As Integer, ByVal strHeader As String, ByVal intWidth As Integer, ByVal objHorizontalAlignment As HorizontalAlignment, Optional ByVal blnColumnVisible As Boolean = True)
            myItemNo = intItemNo
            myHeaderTitle = strHeader
            myColumnWidth = intWidth
            myTitleAlignment = objHorizontalAlignment

            ' The header is filled from the fields at this point only, so later changes through
            ' the property setters do not reach its text, width or alignment.
            myColumnHeader = New ColumnHeader
            With myColumnHeader
                .Text = myHeaderTitle
                .Width = myColumnWidth
                .TextAlign = myTitleAlignment
            End With

            ' Visibility is not applied to the header itself; only AddColumn consults it.
            myColumnVisible = blnColumnVisible

        End Sub

        Public Function Copy() As CListColumn
            ' The constructor leaves visibility at its default True, and the header it builds is
            ' then replaced by the source's own, so both are set from the source below.
            Dim objInfo As New CListColumn(Me.ItemNo, Me.HeaderTitle, Me.ColumnWidth, Me.TitleAlignment)

            With objInfo
                .ColumnVisible = Me.ColumnVisible
                ' Copy and original refer to the same ColumnHeader instance, so a change to its
                ' text or width shows in both.
                .ColumnHeader = Me.ColumnHeader
            End With
            Return objInfo
        End Function

        ''' <summary>
        ''' Fields are compared in this order and the first difference returns False. The header is
        ''' checked last, and because a Copy shares it, a copy passes this check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CListColumn) As Boolean
            With objInfo

                If Not Me.ItemNo.Equals(.ItemNo) Then
                    Return False
                End If

                If Not Me.HeaderTitle.Equals(.HeaderTitle) Then
                    Return False
                End If

                If Not Me.ColumnWidth.Equals(.ColumnWidth) Then
                    Return False
                End If

                If Not Me.TitleAlignment.Equals(.TitleAlignment) Then
                    Return False
                End If

                If Not Me.ColumnVisible.Equals(.ColumnVisible) Then
                    Return False
                End If

                If Not Me.ColumnHeader.Equals(.ColumnHeader) Then
                    Return False
                End If
            End With
            Return True
        End Function

        ''' <summary>
        ''' The header added is a new one that the collection creates from title, width and
        ''' alignment, not the stored ColumnHeader. A hidden column adds nothing.
        ''' </summary>
        Public Sub AddColumn(ByRef objHeaderCollection As ListView.ColumnHeaderCollection)
            If myColumnVisible Then
                With objHeaderCollection
                    .Add(myHeaderTitle, myColumnWidth, myTitleAlignment)
                End With
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Typed wrapper over the CollectionBase list. Each accessor casts to or from CListColumn.
    ''' </summary>
    Public Class CListColumnCollection
        Inherits CollectionBase

        Public Sub New()

        End Sub

        Default Public Property Item(ByVal index As Integer) As CListColumn
            Get
                Return CType(List(index), CListColumn)
            End Get

            Set(ByVal value As CListColumn)
                List(index) = value

            End Set
        End Property

        Public Function Add(ByVal value As CListColumn) As Integer

            Return (List.Add(value))

        End Function

        Public Function IndexOf(ByVal value As CListColumn) As Integer

            Return (List.IndexOf(value))

        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As CListColumn)

            List.Insert(index, value)

        End Sub

        Public Sub Remove(ByVal value As CListColumn)

            List.Remove(value)

        End Sub

        Public Function Contains(ByVal value As CListColumn) As Boolean

            Return (List.Contains(value))

        End Function

        ''' <summary>
        ''' The new collection receives the same column objects in the same order, so editing a
        ''' column through either collection changes both.
        ''' </summary>
        Public Function Copy() As CListColumnCollection
            Dim objInfo As New CListColumnCollection
            For intCount As Integer = 0 To Me.Count - 1
                objInfo.Add(Me.Item(intCount))
            Next
            Return objInfo
        End Function

        ''' <summary>
        ''' Two collections are equal only when their counts match and each position holds equal
        ''' columns, so order matters. For example, [A, B] and [B, A] fail at index 0 unless A
        ''' equals B.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CListColumnCollection) As Boolean
            If objInfo Is Nothing Then
                Return False
            ElseIf objInfo.Count <> Me.Count Then
                Return False
            End If

            For intCount As Integer = 0 To Me.Count - 1
                ' CListColumn.Equals is called on the other collection's item, so its fields are
                ' checked against this one's in the order that method uses.
                If Not objInfo.Item(intCount).Equals(Me.Item(intCount)) Then
                    Return False
                End If
            Next

            Return True
        End Function

        Public Sub Move(ByVal intSelect As Integer, ByVal intTarget As Integer)

        End Sub

    End Class

End Namespace

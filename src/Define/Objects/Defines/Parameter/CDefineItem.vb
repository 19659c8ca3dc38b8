Imports System.Xml.Schema
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Schema.Info

Namespace Define.Objects.Defines.Parameter

    ''' <summary>
    ''' 設定項目1つの定義（必須、型、長さ、値の範囲、パターン、列挙値）。
    ''' WSDLのスキーマ要素（SetElement）と市場別定義ファイルの行（SetItems）から設定される。
    ''' </summary>
    Public Class CDefineItem

        ''' <summary>
        ''' 入力コントロールの種類
        ''' </summary>
        Public Enum ControlType
            Text
            TextNecessary
        End Enum

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myItemCheck As Boolean
        ''' <summary>
        ''' True when the schema element has minOccurs above 0, or when a definition row sets it. It
        ''' defaults to False.
        ''' </summary>
        Private myNecessary As Boolean
        ''' <summary>
        ''' Empty until it is set from the schema or from a row. When a schema restriction exists,
        ''' its base type name replaces the element's declared type name.
        ''' </summary>
        Private myTypeName As String = ""
        ''' <summary>
        ''' Bounds and lengths are kept as the raw text from the facet or row, and are not parsed
        ''' into numbers here.
        ''' </summary>
        Private myMin As String = ""
        Private myMax As String = ""
        Private myMinLength As String = ""
        Private myMaxLength As String = ""
        ''' <summary>
        ''' SetElement appends to these lists, while a matching SetItems row replaces them with a
        ''' new list.
        ''' </summary>
        Private myFormatPattern As New ArrayList
        Private myEnumValue As New ArrayList

        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------
        ''' <summary>
        ''' チェック有無（定義が無い項目はチェックしない）
        ''' </summary>
        Public Property ItemCheck() As Boolean
            Get
                Return myItemCheck
            End Get
            Set(ByVal value As Boolean)
                myItemCheck = value
            End Set
        End Property

        Public Property Necessary() As Boolean
            Get
                Return myNecessary
            End Get
            Set(ByVal value As Boolean)
                myNecessary = value
            End Set
        End Property

        ''' <summary>
        ''' スキーマの型名（string, boolean, unsignedShort ...）
        ''' </summary>
        Public Property TypeName() As String
            Get
                Return myTypeName
            End Get
            Set(ByVal value As String)
                myTypeName = value
            End Set
        End Property

        Public Property Min() As String
            Get
                Return myMin
            End Get
            Set(ByVal value As String)
                myMin = value
            End Set
        End Property

        Public Property Max() As String
            Get
                Return myMax
            End Get
            Set(ByVal value As String)
                myMax = value
            End Set
        End Property

        Public Property MinLength() As String
            Get
                Return myMinLength
            End Get
            Set(ByVal value As String)
                myMinLength = value
            End Set
        End Property

        Public Property MaxLength() As String
            Get
                Return myMaxLength
            End Get
            Set(ByVal value As String)
                myMaxLength = value
            End Set
        End Property

        ''' <summary>
        ''' 正規表現パターン（全て一致が必要）
        ''' </summary>
        Public Property FormatPattern() As ArrayList
            Get
                Return myFormatPattern
            End Get
            Set(ByVal value As ArrayList)
                myFormatPattern = value
            End Set
        End Property

        Public Property EnumValue() As ArrayList
            Get
                Return myEnumValue
            End Get
            Set(ByVal value As ArrayList)
                myEnumValue = value
            End Set
        End Property

        '------------------------------------------------------------------------------
        '　機能：スキーマ要素から定義を設定する
        '　引数：objElement スキーマ要素（Nothingの場合、定義なし）
        '------------------------------------------------------------------------------
        Public Sub SetElement(ByVal objElement As CElement)

            ' With no schema element, every field keeps its current value, and ItemCheck stays
            ' False on a fresh item.
            If objElement Is Nothing Then
                Exit Sub
            End If

            myItemCheck = True
            ' For example, minOccurs="1" makes the item necessary, and minOccurs="0" leaves it
            ' optional.
            myNecessary = objElement.SchemaElement.MinOccurs > 0
            ' This is a provisional value that is overwritten below when the element has a
            ' simple-type restriction.
            myTypeName = objElement.SchemaElement.SchemaTypeName.Name

            Dim objSimpleType As XmlSchemaSimpleType = objElement.SimpleType
            ' Without a simple type, only ItemCheck, Necessary and the declared type name are set,
            ' and no facets are read.
            If objSimpleType Is Nothing Then
                Exit Sub
            End If

            Dim objRestriction = TryCast(objSimpleType.Content, XmlSchemaSimpleTypeRestriction)
            If objRestriction Is Nothing Then
                Exit Sub
            End If

            ' The base type of the restriction is used instead. For example, a restriction based
            ' on xs:string gives "string".
            myTypeName = objRestriction.BaseTypeName.Name
            For Each objFacet As XmlSchemaFacet In objRestriction.Facets
                ' A length facet fixes both limits. For example, length 4 gives MinLength "4" and
                ' MaxLength "4". Facets are read in order, so a later minLength or maxLength facet
                ' overwrites whichever limit it names.
                If TypeOf objFacet Is XmlSchemaLengthFacet Then
                    myMinLength = objFacet.Value
                    myMaxLength = objFacet.Value
                ElseIf TypeOf objFacet Is XmlSchemaMinLengthFacet Then
                    myMinLength = objFacet.Value
                ElseIf TypeOf objFacet Is XmlSchemaMaxLengthFacet Then
                    myMaxLength = objFacet.Value
                ElseIf TypeOf objFacet Is XmlSchemaMinInclusiveFacet Then
                    myMin = objFacet.Value
                ElseIf TypeOf objFacet Is XmlSchemaMaxInclusiveFacet Then
                    myMax = objFacet.Value
                ElseIf TypeOf objFacet Is XmlSchemaPatternFacet Then
                    ' Patterns and enumeration values are appended, not replaced. Calling
                    ' SetElement again on the same item adds to the existing lists. Facet kinds
                    ' not listed here, such as minExclusive or totalDigits, leave no trace.
                    myFormatPattern.Add(objFacet.Value)
                ElseIf TypeOf objFacet Is XmlSchemaEnumerationFacet Then
                    myEnumValue.Add(objFacet.Value)
                End If
            Next

        End Sub

        '------------------------------------------------------------------------------
        '　機能：定義ファイルの1行から定義を設定する
        '　引数：strItems タブ区切りの項目（0:キー、1:定義名、2以降:値）
        '　備考：定義名は Necessary, TypeName, Min, Max, MinLength, MaxLength,
        '　　　　FormatPattern, EnumValue, ItemCheck。値の無い行は無視する。
        '------------------------------------------------------------------------------
        Public Sub SetItems(ByVal strItems As String())

            ' A row needs at least a key, a definition name and one value. A shorter row changes
            ' nothing, ItemCheck included.
            If strItems.Length < 3 Then
                Exit Sub
            End If

            ' Only the first value is trimmed. The list cases below add every raw item from index
            ' 2 onward, untrimmed.
            Dim strValue As String = strItems(2).Trim()
            ' Set before the name is examined, so even a row whose name matches no case turns
            ' checking on. Only an "ItemCheck" row can switch it back off.
            myItemCheck = True

            Select Case strItems(1).Trim()
                Case "ItemCheck"
                    ' CBool accepts "True" or "False" text and numeric text, so "0" gives False.
                    ' Any other text throws InvalidCastException, which leaves ItemCheck already
                    ' set to True.
                    myItemCheck = CBool(strValue)
                Case "Necessary"
                    myNecessary = CBool(strValue)
                Case "TypeName"
                    myTypeName = strValue
                Case "Min"
                    myMin = strValue
                Case "Max"
                    myMax = strValue
                Case "MinLength"
                    myMinLength = strValue
                Case "MaxLength"
                    myMaxLength = strValue
                Case "FormatPattern"
                    ' The list is replaced, not appended to. For example, the row {"k",
                    ' "EnumValue", "A", "B"} leaves exactly ["A", "B"], whatever SetElement added
                    ' before.
                    myFormatPattern = New ArrayList
                    For i As Integer = 2 To strItems.Length - 1
                        myFormatPattern.Add(strItems(i))
                    Next
                Case "EnumValue"
                    myEnumValue = New ArrayList
                    For i As Integer = 2 To strItems.Length - 1
                        myEnumValue.Add(strItems(i))
                    Next
            End Select

        End Sub

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDefineItem
        '------------------------------------------------------------------------------
        Public Function Copy() As CDefineItem

            ' Reads and writes through the properties. Strings are immutable, so copying the
            ' references is enough for them.
            Dim itmRet As New CDefineItem

            itmRet.ItemCheck = Me.ItemCheck
            itmRet.Necessary = Me.Necessary
            itmRet.TypeName = Me.TypeName
            itmRet.Min = Me.Min
            itmRet.Max = Me.Max
            itmRet.MinLength = Me.MinLength
            itmRet.MaxLength = Me.MaxLength
            ' A new ArrayList holds the same elements, so adding to or removing from the copy's
            ' list does not change this item's list.
            itmRet.FormatPattern = New ArrayList(Me.FormatPattern)
            itmRet.EnumValue = New ArrayList(Me.EnumValue)

            Return itmRet

        End Function

    End Class

End Namespace

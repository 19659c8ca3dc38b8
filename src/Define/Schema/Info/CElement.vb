Imports System.Xml.Schema

Namespace Define.Schema.Info

    ''' <summary>
    ''' スキーマの要素（子要素を持つ要素は Schemas に子を持つ）
    ''' </summary>
    Public Class CElement

        ''' <summary>
        ''' toElement sets this after resolving a ref, so it holds the referenced global element,
        ''' not the ref.
        ''' </summary>
        Private mySchemaElement As XmlSchemaElement
        ''' <summary>
        ''' Stays Nothing unless toElement found a declared or inline simple type; built-in XSD
        ''' types leave it Nothing.
        ''' </summary>
        Private mySimpleType As XmlSchemaSimpleType
        ''' <summary>
        ''' As built by toElement, this holds at most one CComplexType and never another CElement
        ''' directly.
        ''' </summary>
        Private mySchemas As New ArrayList

        Public Sub New(ByVal objSchemaElement As XmlSchemaElement)
            mySchemaElement = objSchemaElement
        End Sub

        Public ReadOnly Property SchemaElement() As XmlSchemaElement
            Get
                Return mySchemaElement
            End Get
        End Property

        ''' <summary>
        ''' 値の型（制限付きの単純型の場合のみ）
        ''' </summary>
        Public Property SimpleType() As XmlSchemaSimpleType
            Get
                Return mySimpleType
            End Get
            Set(ByVal value As XmlSchemaSimpleType)
                mySimpleType = value
            End Set
        End Property

        ''' <summary>
        ''' 子のスキーマ情報（CElement, CComplexType）
        ''' </summary>
        Public ReadOnly Property Schemas() As ArrayList
            Get
                ' Returned live; SearchSehemas copies it into a new list before handing it out.
                Return mySchemas
            End Get
        End Property

    End Class

End Namespace

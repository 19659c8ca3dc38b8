Namespace Define.Schema.Info

    ''' <summary>
    ''' スキーマの複合型（要素名を持たず、子要素だけを持つ）
    ''' </summary>
    Public Class CComplexType

        ''' <summary>
        ''' CDescriptionDataInfo.addParticle fills this with CElement entries in schema order,
        ''' flattening nested sequence, choice and all groups into one list.
        ''' </summary>
        Private mySchemas As New ArrayList

        ''' <summary>
        ''' 子のスキーマ情報（CElement, CComplexType）
        ''' </summary>
        Public ReadOnly Property Schemas() As ArrayList
            Get
                ' The live list is returned, so a caller that adds to it changes this object.
                Return mySchemas
            End Get
        End Property

    End Class

End Namespace

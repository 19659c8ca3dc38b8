Imports System.Xml
Imports System.Xml.Schema

Namespace Define.Schema.Info

    ''' <summary>
    ''' WSDLファイルのスキーマ情報（wsdl:types の xs:schema）
    ''' </summary>
    Public Class CDescriptionDataInfo

        ''' <summary>
        ''' Used to find xs:schema nodes and to tell built-in XSD types apart from types declared in
        ''' the file.
        ''' </summary>
        Private Const XSD_NAMESPACE As String = "http://www.w3.org/2001/XMLSchema"

        ''' <summary>
        ''' One entry per xs:schema node in load order; findGlobal and SearchSehemas both scan in
        ''' this order, so the first match wins.
        ''' </summary>
        Private mySchemas As New List(Of XmlSchema)

        ''' <summary>
        ''' WSDLファイルを読み込む（ファイルが無い場合、スキーマ無し）
        ''' </summary>
        ''' <param name="strFileName">WSDLファイル名（DefineFileController.WSDLFolderPath内）</param>
        Public Sub New(ByVal strFileName As String)

            ' The folder is read once here, so DefineFileController.Init (and SetWSDLFile, if
            ' used) must run before construction; later changes do not affect an existing
            ' instance.
            Dim strFilePath As String = DefineFileController.WSDLFolderPath & "\" & strFileName
            ' A missing file leaves mySchemas empty, so SearchSehemas then returns an empty list
            ' for every name.
            If Not IO.File.Exists(strFilePath) Then
                Exit Sub
            End If

            Dim objDocument As New XmlDocument
            ' A file that is not well-formed XML makes Load throw, and the exception leaves the
            ' constructor.
            objDocument.Load(strFilePath)
            ' Matching on local name plus namespace finds every xs:schema element anywhere in the
            ' document, such as inside wsdl:types.
            For Each objNode As XmlNode In objDocument.GetElementsByTagName("schema", XSD_NAMESPACE)
                ' With no validation handler passed, a schema error throws. The schemas are never
                ' compiled, so references are resolved by name in findGlobal.
                mySchemas.Add(XmlSchema.Read(New XmlNodeReader(objNode), Nothing))
            Next

        End Sub

        ''' <summary>
        ''' 要素名または複合型名が一致するものを探し、その子のスキーマ情報を返す
        ''' </summary>
        ''' <param name="strName">要素名または複合型名</param>
        ''' <returns>CElement, CComplexType のリスト（見つからない場合、空）</returns>
        Public Function SearchSehemas(ByVal strName As String) As ArrayList

            ' First pass: a global complex type with the name wins over any element with the same
            ' name. A new tree is built on each call, so the returned list is not shared.
            For Each objSchema As XmlSchema In mySchemas
                For Each objItem As XmlSchemaObject In objSchema.Items
                    If TypeOf objItem Is XmlSchemaComplexType AndAlso DirectCast(objItem, XmlSchemaComplexType).Name = strName Then
                        Return toComplexType(DirectCast(objItem, XmlSchemaComplexType)).Schemas
                    End If
                Next
            Next

            ' Second pass: each global element is fully expanded and searched depth first, so a
            ' nested element name also matches. For example, a child element "Realm" inside global
            ' "Ipp" returns Realm's children.
            For Each objSchema As XmlSchema In mySchemas
                For Each objItem As XmlSchemaObject In objSchema.Items
                    If TypeOf objItem Is XmlSchemaElement Then
                        Dim objFound As CElement = searchElement(toElement(DirectCast(objItem, XmlSchemaElement)), strName)
                        If objFound IsNot Nothing Then
                            Dim aryRet As New ArrayList
                            ' The found element's children are copied into a new list, so the
                            ' caller cannot change the element's own list.
                            aryRet.AddRange(objFound.Schemas)
                            Return aryRet
                        End If
                    End If
                Next
            Next

            ' When nothing matches, the result is an empty list rather than Nothing.
            Return New ArrayList

        End Function

        ''' <summary>
        ''' 要素ツリーから名前の一致する要素を探す
        ''' </summary>
        Private Function searchElement(ByVal objElement As CElement, ByVal strName As String) As CElement

            ' For a ref element this is the name of the referenced global, because toElement
            ' already swapped in the target.
            If objElement.SchemaElement.Name = strName Then
                Return objElement
            End If

            For Each objChild As Object In objElement.Schemas
                Dim objFound As CElement = Nothing
                If TypeOf objChild Is CElement Then
                    objFound = searchElement(DirectCast(objChild, CElement), strName)
                ElseIf TypeOf objChild Is CComplexType Then
                    ' The only children of a CComplexType are CElement entries, so the tree
                    ' alternates between element and complex type; each level is searched in
                    ' order.
                    For Each objGrandChild As Object In DirectCast(objChild, CComplexType).Schemas
                        If TypeOf objGrandChild Is CElement Then
                            objFound = searchElement(DirectCast(objGrandChild, CElement), strName)
                            ' Stops at the first match inside the complex type so an earlier match
                            ' is not overwritten by a later sibling's Nothing.
                            If objFound IsNot Nothing Then Exit For
                        End If
                    Next
                End If
                If objFound IsNot Nothing Then
                    Return objFound
                End If
            Next

            Return Nothing

        End Function

        ''' <summary>
        ''' スキーマ要素をCElementにする（複合型は子のCComplexType、単純型はSimpleType）
        ''' </summary>
        Private Function toElement(ByVal objSchemaElement As XmlSchemaElement) As CElement

            ' Only the local name of the ref is used, so when two schemas declare the same global
            ' name, the first in load order is taken. If the target is not found, the ref element
            ' itself is kept.
            If Not objSchemaElement.RefName.IsEmpty Then
                Dim objRef = TryCast(findGlobal(objSchemaElement.RefName.Name, GetType(XmlSchemaElement)), XmlSchemaElement)
                If objRef IsNot Nothing Then
                    objSchemaElement = objRef
                End If
            End If

            Dim objElement As New CElement(objSchemaElement)

            ' An inline type is used first. Otherwise a named type is looked up, unless it is a
            ' built-in XSD type. For example, type="xs:string" is skipped, so the element gets
            ' neither children nor a SimpleType.
            Dim objType As XmlSchemaType = objSchemaElement.SchemaType
            If objType Is Nothing AndAlso objSchemaElement.SchemaTypeName.Namespace <> XSD_NAMESPACE Then
                objType = TryCast(findGlobal(objSchemaElement.SchemaTypeName.Name, GetType(XmlSchemaType)), XmlSchemaType)
            End If

            ' A complex type becomes the element's one CComplexType child. A simple type only sets
            ' SimpleType, leaving Schemas empty.
            If TypeOf objType Is XmlSchemaComplexType Then
                objElement.Schemas.Add(toComplexType(DirectCast(objType, XmlSchemaComplexType)))
            ElseIf TypeOf objType Is XmlSchemaSimpleType Then
                objElement.SimpleType = DirectCast(objType, XmlSchemaSimpleType)
            End If

            Return objElement

        End Function

        ''' <summary>
        ''' Only the type's Particle is read. Attributes, and content taken from complexContent or
        ''' simpleContent, add no entries. A type with no particle gives an empty CComplexType.
        ''' </summary>
        Private Function toComplexType(ByVal objSchemaComplexType As XmlSchemaComplexType) As CComplexType

            Dim objComplexType As New CComplexType
            addParticle(objSchemaComplexType.Particle, objComplexType.Schemas)
            Return objComplexType

        End Function

        ''' <summary>
        ''' sequence, choice, all の中の要素を順にリストへ加える
        ''' </summary>
        Private Sub addParticle(ByVal objParticle As XmlSchemaParticle, ByVal arySchemas As ArrayList)

            ' A lone element becomes one CElement. Nested groups recurse, so a choice's
            ' alternatives are all listed as in a sequence.
            If TypeOf objParticle Is XmlSchemaElement Then
                arySchemas.Add(toElement(DirectCast(objParticle, XmlSchemaElement)))
            ElseIf TypeOf objParticle Is XmlSchemaGroupBase Then
                For Each objItem As XmlSchemaObject In DirectCast(objParticle, XmlSchemaGroupBase).Items
                    ' Wildcards and group references are particles but neither elements nor
                    ' groups, so they fall through and add nothing.
                    If TypeOf objItem Is XmlSchemaParticle Then
                        addParticle(DirectCast(objItem, XmlSchemaParticle), arySchemas)
                    End If
                Next
            End If

        End Sub

        ''' <summary>
        ''' 名前の一致するグローバルな要素または型を探す
        ''' </summary>
        Private Function findGlobal(ByVal strName As String, ByVal objKind As Type) As XmlSchemaObject

            ' Only top-level items of each schema are searched, in load order. The first item of
            ' the requested kind with the matching name is returned.
            For Each objSchema As XmlSchema In mySchemas
                For Each objItem As XmlSchemaObject In objSchema.Items
                    ' Passing XmlSchemaType matches both complex and simple types, so toElement
                    ' can resolve either kind with one call.
                    If objKind.IsInstanceOfType(objItem) Then
                        If (TypeOf objItem Is XmlSchemaElement AndAlso DirectCast(objItem, XmlSchemaElement).Name = strName) _
                           OrElse (TypeOf objItem Is XmlSchemaType AndAlso DirectCast(objItem, XmlSchemaType).Name = strName) Then
                            Return objItem
                        End If
                    End If
                Next
            Next

            ' Nothing here makes the callers' TryCast results Nothing, so they keep their original
            ' element or type.
            Return Nothing

        End Function

    End Class

End Namespace

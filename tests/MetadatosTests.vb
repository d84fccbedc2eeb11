' Writes records with XmlSerializer(GetType(MD_Metadata)) as a caller does, checks the XML by path
' and reads it back.
Module Iso19139
    ''' <summary>
    ''' The two namespace URIs serve three purposes: they are prefix declarations when writing,
    ''' XPath bindings in Nodes, and the expected values in the assertions on the root's xmlns
    ''' attributes.
    ''' </summary>
    Public Const Gmd As String = "http://www.isotc211.org/2005/gmd"
    Public Const Gco As String = "http://www.isotc211.org/2005/gco"
    ''' <summary>
    ''' One serializer serves every Write and Read, so all tests go through the same
    ''' XmlSerializer(GetType(MD_Metadata)) mapping that a caller would build.
    ''' </summary>
    ReadOnly Serializer As New XmlSerializer(GetType(MD_Metadata))

    ''' <summary>
    ''' Write serializes a record, then parses the text back into an XmlDocument so that tests can
    ''' query it by XPath.
    ''' </summary>
    Function Write(record As MD_Metadata) As XmlDocument
        ' Serialize below is given no namespaces argument, so the gmd and gco prefixes can reach
        ' the root only through the record's own xmlns member. This line replaces whatever xmlns
        ' the caller's record already held.
        record.xmlns = New XmlSerializerNamespaces()
        record.xmlns.Add("gmd", Gmd)
        record.xmlns.Add("gco", Gco)
        Dim text As New StringWriter()
        Serializer.Serialize(text, record)
        ' Re-parsing the serialized text fails the test right here if the output is not
        ' well-formed XML.
        Dim doc As New XmlDocument()
        doc.LoadXml(text.ToString())
        Return doc
    End Function

    Function Read(xml As String) As MD_Metadata
        ' A document that does not match the MD_Metadata mapping makes Deserialize throw
        ' InvalidOperationException, which ends the test.
        Return CType(Serializer.Deserialize(New StringReader(xml)), MD_Metadata)
    End Function

    Function Read(doc As XmlDocument) As MD_Metadata
        ' Reading from OuterXml means a round trip reads exactly the text that Write produced,
        ' after one parse.
        Return Read(doc.OuterXml)
    End Function

    ' The nodes at an XPath below the root, with gmd, gco and xsi prefixes.
    Function Nodes(doc As XmlDocument, path As String) As XmlNodeList
        ' XPath matches by namespace URI, not by prefix, so these bindings find the nodes even
        ' when a document uses other prefixes for the same URIs.
        Dim names As New XmlNamespaceManager(doc.NameTable)
        names.AddNamespace("gmd", Gmd)
        names.AddNamespace("gco", Gco)
        ' The xsi binding exists for the @xsi:nil queries in MetadatosRulesTests.
        names.AddNamespace("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        ' Paths are evaluated from the root element, so they start at a child of gmd:MD_Metadata
        ' and never name the root itself.
        Return doc.DocumentElement.SelectNodes(path, names)
    End Function

    Function At(doc As XmlDocument, path As String) As String
        ' Assert.Single makes the test fail when the path matches no node or several. For an
        ' attribute path such as @codeListValue, InnerText is the attribute's value.
        Return Assert.Single(Nodes(doc, path).Cast(Of XmlNode)()).InnerText
    End Function

    Function Text(value As String) As gco_CharacterString
        ' gco_CharacterString and gco_CharacterString_NF are distinct types. Items rejects the
        ' first and accepts the second, as AnItemsEntryOfAnUnlistedTypeMakesWritingThrow and
        ' Constraints show.
        Return New gco_CharacterString With {.CharacterString = value}
    End Function

    Function TextNF(value As String) As gco_CharacterString_NF
        Return New gco_CharacterString_NF With {.CharacterString = value}
    End Function

    Function Code(value As String) As gmd_Code
        ' The same string goes into both codeListValue and the element text, so a test may check a
        ' code through either @codeListValue or the element's text and see the same value.
        Return New gmd_Code With {.codeList = "gmxCodelists.xml", .codeListValue = value, .Value = value}
    End Function
End Module

Public Class MetadatosTests

    <Fact>
    Public Sub WritingDeclaresPrefixesOnRootAndPutsItemsFirst()
        ' The two Items entries are written before metadataStandardName even though that member is
        ' set first. Each entry's element name follows from its type: gco_Date gives gmd:dateStamp
        ' and MD_Contact gives gmd:contact.
        Dim doc = Write(New MD_Metadata With {
            .metadataStandardName = Text("ISO 19115:2003/19139"),
            .Items = New Object() {New gco_Date With {.Date = "2026-11-30"}, New MD_Contact()}})
        Assert.Equal("gmd:MD_Metadata", doc.DocumentElement.Name)
        Assert.Equal(Gmd, doc.DocumentElement.GetAttribute("xmlns:gmd"))
        Assert.Equal(Gco, doc.DocumentElement.GetAttribute("xmlns:gco"))
        ' Exactly three children appear, so members left as Nothing here write no element at all.
        Assert.Equal({"gmd:dateStamp", "gmd:contact", "gmd:metadataStandardName"},
                     doc.DocumentElement.ChildNodes.Cast(Of XmlNode)().Select(Function(n) n.Name))
        ' The string value is wrapped in a gco:CharacterString child instead of being written as
        ' the element's own text.
        Assert.Equal("gco:CharacterString", Nodes(doc, "gmd:metadataStandardName/*")(0).Name)
    End Sub

    <Fact>
    Public Sub ReadingFillsWhatTheDocumentHoldsAndLeavesTheRestNothing()
        ' The input puts contact before fileIdentifier, and reading still fills both. The empty
        ' gmd:contact element becomes one MD_Contact in Items.
        Dim record = Read("<gmd:MD_Metadata xmlns:gmd='" & Gmd & "' xmlns:gco='" & Gco & "'>" &
            "<gmd:contact/><gmd:fileIdentifier><gco:CharacterString>mx-1</gco:CharacterString></gmd:fileIdentifier>" &
            "</gmd:MD_Metadata>")
        Assert.IsType(Of MD_Contact)(Assert.Single(record.Items))
        Assert.Equal("mx-1", record.fileIdentifier.CharacterString)
        Assert.Null(record.dataSetURI)
        Assert.Null(record.characterSet)
        Assert.Null(record.language)
        ' The read record's xmlns holds the prefixes declared in the input, which is what Program
        ' passes back to Serialize.
        Assert.Contains(record.xmlns.ToArray(), Function(q) q.Name = "gco" AndAlso q.Namespace = Gco)
    End Sub

    <Fact>
    Public Sub Header()
        ' Each element of the language array becomes its own repeated gmd:language element, and
        ' each Items entry is written under the element name of its type.
        Dim doc = Write(New MD_Metadata With {
            .fileIdentifier = Text("mx-limites-2026"),
            .language = {New Language With {.LanguageCode = Code("spa")}, New Language With {.LanguageCode = Code("eng")}},
            .characterSet = New MD_CharacterSet With {.MD_CharacterSetCode = Code("utf8")},
            .Items = New Object() {New MD_HierarchyLevel With {.MD_ScopeCode = {Code("dataset")}}, New gco_Date With {.Date = "2026-11-30"}}})
        Assert.Equal("mx-limites-2026", At(doc, "gmd:fileIdentifier/gco:CharacterString"))
        ' XPath positions count from 1, so language[2] is the second array element, "eng". After
        ' reading, that same entry sits at index 1.
        Assert.Equal("eng", At(doc, "gmd:language[2]/gmd:LanguageCode/@codeListValue"))
        Assert.Equal("utf8", At(doc, "gmd:characterSet/gmd:MD_CharacterSetCode"))
        Assert.Equal("dataset", At(doc, "gmd:hierarchyLevel/gmd:MD_ScopeCode"))
        Assert.Equal("2026-11-30", At(doc, "gmd:dateStamp/gco:Date"))
        Dim back = Read(doc)
        Assert.Equal("mx-limites-2026", back.fileIdentifier.CharacterString)
        Assert.Equal({"spa", "eng"}, back.language.Select(Function(l) l.LanguageCode.Value))
        Assert.Equal("utf8", back.characterSet.MD_CharacterSetCode.codeListValue)
        ' Items come back in document order, so index 0 is the hierarchy level and index 1 the
        ' date, as they were written.
        Assert.Equal("dataset", CType(back.Items(0), MD_HierarchyLevel).MD_ScopeCode(0).Value)
        Assert.Equal("2026-11-30", CType(back.Items(1), gco_Date).Date)
    End Sub

    <Fact>
    Public Sub Contact()
        Dim linkage As New gmd_URL With {.URL = "http://example.org/geografia"}
        ' contactInfo nests four arrays of gmd_URL. Writing maps those levels onto CI_Contact,
        ' onlineResource, CI_OnlineResource and linkage, so contactInfo(0)(0)(0)(0) is the single
        ' URL at the end of the path checked below.
        Dim party As New CI_ResponsibleParty With {
            .individualName = Text("Ana Ruiz"),
            .contactInfo = New gmd_URL()()()() {New gmd_URL()()() {New gmd_URL()() {New gmd_URL() {linkage}}}},
            .role = {Code("pointOfContact")}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_Contact With {.CI_ResponsibleParty = party}}})
        Const Path As String = "gmd:contact/gmd:CI_ResponsibleParty/"
        Assert.Equal("Ana Ruiz", At(doc, Path & "gmd:individualName/gco:CharacterString"))
        Assert.Equal(linkage.URL, At(doc, Path & "gmd:contactInfo/gmd:CI_Contact/gmd:onlineResource/gmd:CI_OnlineResource/gmd:linkage/gmd:URL"))
        Assert.Equal("pointOfContact", At(doc, Path & "gmd:role/gmd:CI_RoleCode/@codeListValue"))
        Dim back = CType(Read(doc).Items(0), MD_Contact).CI_ResponsibleParty
        Assert.Equal(linkage.URL, back.contactInfo(0)(0)(0)(0).URL)
        Assert.Equal("pointOfContact", back.role(0).Value)
        ' organisationName was never set, so it is absent from the XML and reads back as Nothing.
        Assert.Null(back.organisationName)
    End Sub

    <Fact>
    Public Sub Identification()
        ' description and verticalElement carry only a nilReason. Each is written as an empty
        ' element whose single attribute lies in the gco namespace, which the loop below checks
        ' for both.
        Dim extent As New EX_Extent With {
            .description = New gco_StringNil_NF With {.nilReason = "missing"},
            .geographicElement = {New EX_GeographicBoundingBox With {.westBoundLongitude = New gco_Decimal With {.Decimal = "-99.1300"}}},
            .verticalElement = New gco_nilReason With {.nilReason = "inapplicable"}}
        Dim data As New MD_DataIdentification With {
            .citation = {New CI_Citation With {.title = Text("Limites estatales")}},
            .abstract = Text("Poligonos"),
            .topicCategory = {New gmd_TopicCategoryCode With {.MD_TopicCategoryCode = "boundaries"},
                              New gmd_TopicCategoryCode With {.MD_TopicCategoryCode = "planningCadastre"}},
            .extent = {extent}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_IdentificationInfo With {.MD_DataIdentification = {data}}}})
        Const Path As String = "gmd:identificationInfo/gmd:MD_DataIdentification/"
        Assert.Equal("Limites estatales", At(doc, Path & "gmd:citation/gmd:CI_Citation/gmd:title/gco:CharacterString"))
        Assert.Equal("Poligonos", At(doc, Path & "gmd:abstract/gco:CharacterString"))
        Assert.Equal("planningCadastre", At(doc, Path & "gmd:topicCategory[2]/gmd:MD_TopicCategoryCode"))
        ' The value goes in as the text -99.1300, and that same text is expected in the XML and
        ' again after reading, so its trailing zeros are kept.
        Assert.Equal("-99.1300", At(doc, Path & "gmd:extent/gmd:EX_Extent/gmd:geographicElement/gmd:EX_GeographicBoundingBox/gmd:westBoundLongitude/gco:Decimal"))
        For Each name In {"description", "verticalElement"}
            Dim element = CType(Nodes(doc, Path & "gmd:extent/gmd:EX_Extent/gmd:" & name)(0), XmlElement)
            Assert.False(element.HasChildNodes)
            Assert.Equal(Gco, Assert.Single(element.Attributes.Cast(Of XmlAttribute)()).NamespaceURI)
        Next
        Dim back = CType(Read(doc).Items(0), MD_IdentificationInfo).MD_DataIdentification(0)
        Assert.Equal("Limites estatales", back.citation(0).title.CharacterString)
        Assert.Equal("Poligonos", back.abstract.CharacterString)
        Assert.Equal({"boundaries", "planningCadastre"}, back.topicCategory.Select(Function(t) t.MD_TopicCategoryCode))
        Assert.Equal("-99.1300", back.extent(0).geographicElement(0).westBoundLongitude.Decimal)
        Assert.Equal("missing", back.extent(0).description.nilReason)
        ' With only nilReason written, CharacterString reads back as Nothing rather than an empty
        ' string.
        Assert.Null(back.extent(0).description.CharacterString)
        Assert.Equal("inapplicable", back.extent(0).verticalElement.nilReason)
    End Sub

    <Fact>
    Public Sub SpatialRepresentation()
        ' One axisDimension holds two MD_Dimension entries, and both are written under a single
        ' axisDimensionProperties element, hence the count of 2 below. The second dimension has no
        ' dimensionSize.
        Dim grid As New MD_GridSpatialRepresentation With {
            .numberOfDimensions = New gco_Integer With {.Integer = "2"},
            .axisDimensionProperties = {New axisDimension With {.MD_Dimension = {
                New MD_Dimension With {.dimensionName = {Code("row")}, .dimensionSize = New gco_Integer With {.Integer = "0480"}},
                New MD_Dimension With {.dimensionName = {Code("column")}}}}},
            .cellGeometry = {Code("area")}}
        Dim objects As New MD_GeometricObjects With {.geometricObjectType = {Code("surface")}, .geometricObjectCount = New gco_Integer With {.Integer = "32"}}
        Dim vector As New MD_VectorSpatialRepresentation With {
            .topologyLevel = {Code("geometryOnly")},
            .geometricObjects = {New Spatial_GeoObj With {.MD_GeometricObjects = {objects}}}}
        ' Each wrapper sets one of the two representations. The grid becomes
        ' spatialRepresentationInfo[1] and the vector becomes spatialRepresentationInfo[2].
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {
            New MD_SpatialRepresentationInfo With {.MD_GridSpatialRepresentation = grid},
            New MD_SpatialRepresentationInfo With {.MD_VectorSpatialRepresentation = vector}}})
        Const GridPath As String = "gmd:spatialRepresentationInfo[1]/gmd:MD_GridSpatialRepresentation/"
        Assert.Equal(2, Nodes(doc, GridPath & "gmd:axisDimensionProperties/gmd:MD_Dimension").Count)
        ' dimensionSize is given as the text 0480, and its leading zero survives into the XML.
        Assert.Equal("0480", At(doc, GridPath & "gmd:axisDimensionProperties/gmd:MD_Dimension[1]/gmd:dimensionSize/gco:Integer"))
        Assert.Equal("column", At(doc, GridPath & "gmd:axisDimensionProperties/gmd:MD_Dimension[2]/gmd:dimensionName/gmd:MD_DimensionNameTypeCode"))
        Assert.Equal("area", At(doc, GridPath & "gmd:cellGeometry/gmd:MD_CellGeometryCode"))
        Assert.Equal("32", At(doc, "gmd:spatialRepresentationInfo[2]/gmd:MD_VectorSpatialRepresentation/gmd:geometricObjects/gmd:MD_GeometricObjects/gmd:geometricObjectCount/gco:Integer"))
        Dim back = Read(doc).Items
        ' MD_Dimension(1) is the second dimension, the one written as MD_Dimension[2] with name
        ' "column".
        Assert.Equal("column", CType(back(0), MD_SpatialRepresentationInfo).MD_GridSpatialRepresentation.axisDimensionProperties(0).MD_Dimension(1).dimensionName(0).Value)
        Dim backVector = CType(back(1), MD_SpatialRepresentationInfo).MD_VectorSpatialRepresentation
        Assert.Equal("geometryOnly", backVector.topologyLevel(0).Value)
        Assert.Equal("surface", backVector.geometricObjects(0).MD_GeometricObjects(0).geometricObjectType(0).Value)
    End Sub

    <Fact>
    Public Sub ReferenceSystem()
        ' The innermost array of two strings becomes two gmd:code elements inside one
        ' RS_Identifier. Index (0)(0)(1) therefore matches code[2].
        Dim codes = New gco_CharacterString_NF()()() {New gco_CharacterString_NF()() {New gco_CharacterString_NF() {TextNF("EPSG:4326"), TextNF("WGS 84")}}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_ReferenceSystemInfo With {.MD_ReferenceSystem = codes}}})
        Assert.Equal("WGS 84", At(doc, "gmd:referenceSystemInfo/gmd:MD_ReferenceSystem/gmd:referenceSystemIdentifier/gmd:RS_Identifier/gmd:code[2]/gco:CharacterString"))
        Assert.Equal("WGS 84", CType(Read(doc).Items(0), MD_ReferenceSystemInfo).MD_ReferenceSystem(0)(0)(1).CharacterString)
    End Sub

    <Fact>
    Public Sub Distribution()
        Dim party = Function(name As String) New CI_ResponsibleParty With {.organisationName = Text(name)}
        ' distributor nests three arrays. The outer level gives MD_Distributor elements, the
        ' middle level gives distributorContact, and the inner level gives the CI_ResponsibleParty
        ' elements inside one contact.
        Dim distribution As New MD_Distribution With {
            .distributionFormat = {New MD_DistributionFormat With {.MD_Format = {New MD_Format With {.name = TextNF("Shapefile")}}},
                                   New MD_DistributionFormat With {.MD_Format = {New MD_Format With {.name = TextNF("GeoPackage")}}}},
            .distributor = New CI_ResponsibleParty()()() {
                New CI_ResponsibleParty()() {New CI_ResponsibleParty() {party("Mapoteca")}},
                New CI_ResponsibleParty()() {New CI_ResponsibleParty() {party("a"), party("b"), party("c")}}}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_DistributionInfo With {.MD_Distribution = distribution}}})
        Const Path As String = "gmd:distributionInfo/gmd:MD_Distribution/"
        Assert.Equal(2, Nodes(doc, Path & "gmd:distributionFormat").Count)
        Assert.Equal("GeoPackage", At(doc, Path & "gmd:distributionFormat[2]/gmd:MD_Format/gmd:name/gco:CharacterString"))
        ' Tracing "c": distributor(1)(0)(2) maps to
        ' MD_Distributor[2]/distributorContact[1]/CI_ResponsibleParty[3], since each 0-based index
        ' is one less than its XPath position.
        Assert.Equal("c", At(doc, Path & "gmd:distributor/gmd:MD_Distributor[2]/gmd:distributorContact[1]/gmd:CI_ResponsibleParty[3]/gmd:organisationName/gco:CharacterString"))
        Dim back = CType(Read(doc).Items(0), MD_DistributionInfo).MD_Distribution
        Assert.Equal("GeoPackage", back.distributionFormat(1).MD_Format(0).name.CharacterString)
        Assert.Equal("c", back.distributor(1)(0)(2).organisationName.CharacterString)
    End Sub

    <Fact>
    Public Sub Constraints()
        Dim legal As New MD_LegalConstraints With {
            .useLimitation = {TextNF("Citar la fuente.")},
            .accessConstraints = {Code("license")},
            .useConstraints = {Code("copyright")}}
        ' Items holds three entries with three element names. MD_Constraints becomes
        ' gmd:metadataConstraints, a bare gco_CharacterString_NF becomes gmd:useLimitation at the
        ' top level, and a bare gmd_Code becomes gmd:MD_RestrictionCode.
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {
            New MD_Constraints With {.MD_LegalConstraints = legal}, TextNF("Uso no comercial."), Code("otherRestrictions")}})
        Const Path As String = "gmd:metadataConstraints/gmd:MD_LegalConstraints/"
        Assert.Equal("Citar la fuente.", At(doc, Path & "gmd:useLimitation/gco:CharacterString"))
        Assert.Equal("license", At(doc, Path & "gmd:accessConstraints/gmd:MD_RestrictionCode/@codeListValue"))
        Assert.Equal("copyright", At(doc, Path & "gmd:useConstraints/gmd:MD_RestrictionCode"))
        ' This path has no descendant axis, so it matches only the root's direct useLimitation
        ' child and not the one nested in the legal constraints. The same holds for
        ' MD_RestrictionCode on the next line.
        Assert.Equal("Uso no comercial.", At(doc, "gmd:useLimitation/gco:CharacterString"))
        Assert.Equal("otherRestrictions", At(doc, "gmd:MD_RestrictionCode"))
        Dim back = Read(doc).Items
        Dim backLegal = CType(back(0), MD_Constraints).MD_LegalConstraints
        Assert.Equal("Citar la fuente.", backLegal.useLimitation(0).CharacterString)
        Assert.Equal("license", backLegal.accessConstraints(0).Value)
        Assert.Equal("copyright", backLegal.useConstraints(0).Value)
        Assert.Equal("Uso no comercial.", CType(back(1), gco_CharacterString_NF).CharacterString)
        Assert.Equal("otherRestrictions", CType(back(2), gmd_Code).codeListValue)
    End Sub

    <Fact>
    Public Sub ContentInfo()
        ' Each gco_LocalName becomes its own gmd:featureTypes element wrapping a gco:LocalName, so
        ' "limite" sits at featureTypes[2].
        Dim content As New MD_ContentInfo With {.MD_FeatureCatalogueDescription = {
            New gco_LocalName With {.LocalName = "entidad"}, New gco_LocalName With {.LocalName = "limite"}}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {content}})
        Assert.Equal("limite", At(doc, "gmd:contentInfo/gmd:MD_FeatureCatalogueDescription/gmd:featureTypes[2]/gco:LocalName"))
        Assert.Equal({"entidad", "limite"}, CType(Read(doc).Items(0), MD_ContentInfo).MD_FeatureCatalogueDescription.Select(Function(n) n.LocalName))
    End Sub

    <Fact>
    Public Sub Maintenance()
        ' resourceMaintenance is written as gmd:MD_MaintenanceInformation directly under the root,
        ' with no property element around it.
        Dim doc = Write(New MD_Metadata With {
            .resourceMaintenance = New MD_MaintenanceInformation With {.maintenanceAndUpdateFrequency = {Code("annually")}}})
        Assert.Equal("annually", At(doc, "gmd:MD_MaintenanceInformation/gmd:maintenanceAndUpdateFrequency/gmd:MD_MaintenanceFrequencyCode"))
        Assert.Equal("annually", Read(doc).resourceMaintenance.maintenanceAndUpdateFrequency(0).Value)
    End Sub
End Class

' The rules that the comments in Metadatos.vb state.
Public Class MetadatosRulesTests

    <Fact>
    Public Sub AnItemsEntryOfAnUnlistedTypeMakesWritingThrow()
        ' gco_CharacterString is not among the types that Items accepts, so Serialize throws
        ' inside Write before any XML is parsed.
        Assert.Throws(Of InvalidOperationException)(Sub() Write(New MD_Metadata With {.Items = New Object() {Text("x")}}))
    End Sub

    <Fact>
    Public Sub ANothingResolutionIsWrittenAsNilAndReadBackAsNothing()
        ' Only Distance is set. Length stays Nothing, yet it is written as a gco:Length element
        ' with xsi:nil true, and it reads back as Nothing.
        Dim dimension As New MD_Dimension With {.resolution = New MD_DimensionResolution With {.Distance = New Distance With {.uom = "m", .Value = "30.0"}}}
        Dim grid As New MD_GridSpatialRepresentation With {.axisDimensionProperties = {New axisDimension With {.MD_Dimension = {dimension}}}}
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_SpatialRepresentationInfo With {.MD_GridSpatialRepresentation = grid}}})
        Const Path As String = "gmd:spatialRepresentationInfo/gmd:MD_GridSpatialRepresentation/gmd:axisDimensionProperties/gmd:MD_Dimension/gmd:resolution/"
        Assert.Equal("true", At(doc, Path & "gco:Length/@xsi:nil"))
        Dim back = CType(Read(doc).Items(0), MD_SpatialRepresentationInfo).MD_GridSpatialRepresentation.axisDimensionProperties(0).MD_Dimension(0).resolution
        Assert.Null(back.Length)
        Assert.Equal("30.0", back.Distance.Value)
    End Sub

    <Fact>
    Public Sub ANothingScopeCodeIsWrittenAsNil()
        ' A Nothing entry inside the MD_ScopeCode array still produces an element marked xsi:nil,
        ' so two elements are written for a two-entry array.
        Dim doc = Write(New MD_Metadata With {.Items = New Object() {New MD_HierarchyLevel With {.MD_ScopeCode = {Code("dataset"), Nothing}}}})
        Assert.Equal(2, Nodes(doc, "gmd:hierarchyLevel/gmd:MD_ScopeCode").Count)
        Assert.Equal("true", At(doc, "gmd:hierarchyLevel/gmd:MD_ScopeCode[2]/@xsi:nil"))
    End Sub
End Class

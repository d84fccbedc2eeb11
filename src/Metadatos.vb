Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Root element gmd:MD_Metadata. XmlSerializer creates instances through the implicit public
''' parameterless constructor and fills them through public setters. Adding a constructor with
''' parameters means keeping a parameterless one, and a property without a setter is not read back.
''' A reference member left Nothing is left out of the output. An element missing from the input
''' leaves its member Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.isotc211.org/2005/gmd", IsNullable:=false)>  _
Public Class MD_Metadata
    
    ''' <summary>
    ''' Typed as an Object array, so the compiler accepts an entry of any type. A type missing from
    ''' the XmlElement list on Items is rejected only when the serializer writes it, not when it is
    ''' assigned here.
    ''' </summary>
    Private itemsField() As Object
    
    ''' <summary>
    ''' metadataStandardName, metadataStandardVersion, fileIdentifier and dataSetURI all hold
    ''' gco_CharacterString references. One object assigned to two of them is written twice with the
    ''' same text, and later edits to it show up in both elements.
    ''' </summary>
    Private metadataStandardNameField As gco_CharacterString
    
    Private metadataStandardVersionField As gco_CharacterString
    
    Private fileIdentifierField As gco_CharacterString
    
    Private dataSetURIField As gco_CharacterString
    
    ''' <summary>
    ''' A single reference, so at most one characterSet element is written. The language array below
    ''' can write several.
    ''' </summary>
    Private characterSetField As MD_CharacterSet
    
    ''' <summary>
    ''' Each entry is written as its own language element. The array length sets how many appear.
    ''' </summary>
    Private languageField() As Language
    
    ''' <summary>
    ''' Read back only from a child of the root named MD_MaintenanceInformation. The serializer
    ''' treats an element named resourceMaintenance as unknown, and this field stays Nothing.
    ''' </summary>
    Private resourceMaintenanceField As MD_MaintenanceInformation
    
    ''' <summary>
    ''' Prefixes added here are declared on the root when writing, so gmd, gco and the others get
    ''' the chosen prefixes instead of ones the serializer makes up. When reading, the declarations
    ''' found on the root are collected here.
    ''' </summary>
    <System.Xml.Serialization.XmlNamespaceDeclarationsAttribute()>  _
    Public xmlns As System.Xml.Serialization.XmlSerializerNamespaces
    
    ''' <summary>
    ''' Items holds the elements whose names depend on the runtime type of each entry. For example,
    ''' an MD_Contact is written as contact and a gmd_Code as MD_RestrictionCode. Each type may
    ''' appear in only one of these mappings. If two element names share a type, the serializer
    ''' throws when it is built unless a choice identifier is added. An entry of a type not listed
    ''' makes serialization throw, and that includes a plain gco_CharacterString. Entries are
    ''' written in array order. On reading, matching elements are gathered here in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("distributionInfo", GetType(MD_DistributionInfo)),  _
     System.Xml.Serialization.XmlElementAttribute("metadataConstraints", GetType(MD_Constraints)),  _
     System.Xml.Serialization.XmlElementAttribute("CI_Citation", GetType(CI_Citation)),  _
     System.Xml.Serialization.XmlElementAttribute("identificationInfo", GetType(MD_IdentificationInfo)),  _
     System.Xml.Serialization.XmlElementAttribute("contact", GetType(MD_Contact)),  _
     System.Xml.Serialization.XmlElementAttribute("useLimitation", GetType(gco_CharacterString_NF)),  _
     System.Xml.Serialization.XmlElementAttribute("MD_LegalConstraints", GetType(MD_LegalConstraints)),  _
     System.Xml.Serialization.XmlElementAttribute("CI_ResponsibleParty", GetType(CI_ResponsibleParty)),  _
     System.Xml.Serialization.XmlElementAttribute("contentInfo", GetType(MD_ContentInfo)),  _
     System.Xml.Serialization.XmlElementAttribute("MD_RestrictionCode", GetType(gmd_Code), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("spatialRepresentationInfo", GetType(MD_SpatialRepresentationInfo)),  _
     System.Xml.Serialization.XmlElementAttribute("dateStamp", GetType(gco_Date)),  _
     System.Xml.Serialization.XmlElementAttribute("hierarchyLevel", GetType(MD_HierarchyLevel)),  _
     System.Xml.Serialization.XmlElementAttribute("referenceSystemInfo", GetType(MD_ReferenceSystemInfo))>  _
    Public Property Items() As Object()
        Get
            ' Returns the stored array itself, not a copy. Changing an entry through this getter
            ' changes what the next serialization writes.
            Return Me.itemsField
        End Get
        Set
            ' Keeps the caller's array without copying it, so later changes the caller makes to
            ' that array appear here too. Setting Nothing removes every Items element from the
            ' output.
            Me.itemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items is declared before these properties, so when writing, every Items element comes ahead
    ''' of metadataStandardName and the members after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("metadataStandardName", GetType(gco_CharacterString))>  _
    Public Property metadataStandardName() As gco_CharacterString
        Get
            ' Returns the wrapper object, not the text. The text is in
            ' metadataStandardName.CharacterString, which can be Nothing even when the wrapper
            ' exists, and then an empty metadataStandardName element is written.
            Return Me.metadataStandardNameField
        End Get
        Set
            Me.metadataStandardNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared after metadataStandardName, so it is written right after it. Reordering these
    ''' property declarations reorders the elements in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("metadataStandardVersion", GetType(gco_CharacterString))>  _
    Public Property metadataStandardVersion() As gco_CharacterString
        Get
            Return Me.metadataStandardVersionField
        End Get
        Set
            Me.metadataStandardVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The text is stored and written as given. Nothing here checks that the identifier is
    ''' non-empty or unique across documents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fileIdentifier", GetType(gco_CharacterString))>  _
    Public Property fileIdentifier() As gco_CharacterString
        Get
            Return Me.fileIdentifierField
        End Get
        Set
            Me.fileIdentifierField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A gco_CharacterString, not a gmd_URL. The address is written as gco:CharacterString text,
    ''' not inside a URL element, and its syntax is not checked.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dataSetURI", GetType(gco_CharacterString))>  _
    Public Property dataSetURI() As gco_CharacterString
        Get
            Return Me.dataSetURIField
        End Get
        Set
            Me.dataSetURIField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One language element per entry, with no wrapper around the list. Each one holds a
    ''' LanguageCode child, which is a gmd_Code with codeList and codeListValue attributes. A
    ''' Nothing or empty array writes no language element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("language", GetType(Language))>  _
    Public Property language() As Language()
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no type, so the declared MD_CharacterSet decides the content: a
    ''' characterSet element wrapping one MD_CharacterSetCode. characterSet is declared after
    ''' language, so it is written after every language element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("characterSet")>  _
    Public Property characterSet() As MD_CharacterSet
        Get
            Return Me.characterSetField
        End Get
        Set
            Me.characterSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named MD_MaintenanceInformation, not resourceMaintenance. Renaming the
    ''' property leaves the XML unchanged; only the attribute sets the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MD_MaintenanceInformation")>  _
    Public Property resourceMaintenance() As MD_MaintenanceInformation
        Get
            ' Returns the maintenance object whose element name comes from the attribute above.
            ' Its own content is the wrapped list of frequency codes in MD_MaintenanceInformation.
            Return Me.resourceMaintenanceField
        End Get
        Set
            Me.resourceMaintenanceField = value
        End Set
    End Property
End Class

''' <summary>
''' The four bounds are kept as gco:Decimal text. Nothing here parses them or checks that they are
''' numbers. Nothing checks that west lies left of east or south below north. Whatever text is set
''' is written back unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class EX_GeographicBoundingBox
    
    ''' <summary>
    ''' Each bound is held in a gco_Decimal wrapper. For example, setting westBoundLongitude.Decimal
    ''' to "-99.13" writes westBoundLongitude with a gco:Decimal child whose text is -99.13.
    ''' </summary>
    Private westBoundLongitudeField As gco_Decimal
    
    Private eastBoundLongitudeField As gco_Decimal
    
    Private southBoundLatitudeField As gco_Decimal
    
    Private northBoundLatitudeField As gco_Decimal
    
    ''' <summary>
    ''' The properties are declared west, east, south, north, so the bounds are always written in
    ''' that order, whatever order they were set in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("westBoundLongitude")>  _
    Public Property westBoundLongitude() As gco_Decimal
        Get
            ' Returns the wrapper. The number itself is the text in westBoundLongitude.Decimal,
            ' which may be Nothing even when the wrapper is set.
            Return Me.westBoundLongitudeField
        End Get
        Set
            Me.westBoundLongitudeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("eastBoundLongitude")>  _
    Public Property eastBoundLongitude() As gco_Decimal
        Get
            Return Me.eastBoundLongitudeField
        End Get
        Set
            Me.eastBoundLongitudeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("southBoundLatitude")>  _
    Public Property southBoundLatitude() As gco_Decimal
        Get
            Return Me.southBoundLatitudeField
        End Get
        Set
            Me.southBoundLatitudeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("northBoundLatitude")>  _
    Public Property northBoundLatitude() As gco_Decimal
        Get
            Return Me.northBoundLatitudeField
        End Get
        Set
            Me.northBoundLatitudeField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one EX_Extent entry in MD_DataIdentification.extent: an optional description, a
''' wrapped list of bounding boxes, and a verticalElement that can carry only a nil reason. Each
''' member is written only when it is set, so an extent with all three left Nothing is written as an
''' empty EX_Extent element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class EX_Extent
    
    ''' <summary>
    ''' Uses gco_StringNil_NF rather than gco_CharacterString, so the description can carry a
    ''' gco:nilReason attribute in place of text, or next to it.
    ''' </summary>
    Private descriptionField As gco_StringNil_NF
    
    ''' <summary>
    ''' Entries are written as EX_GeographicBoundingBox children of the one geographicElement
    ''' wrapper, in array order. For example, an array of two boxes writes two children inside a
    ''' single wrapper, not two wrappers.
    ''' </summary>
    Private geographicElementField() As EX_GeographicBoundingBox
    
    Private verticalElementField As gco_nilReason
    
    <System.Xml.Serialization.XmlElementAttribute("description")>  _
    Public Property description() As gco_StringNil_NF
        Get
            ' Returns the description wrapper. Its text and its nil reason are separate members of
            ' that object, and either can be Nothing on its own.
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With only XmlArrayItem, the array is wrapped in one geographicElement element holding one
    ''' EX_GeographicBoundingBox per entry. A Nothing array writes no wrapper. An empty array writes
    ''' an empty geographicElement.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EX_GeographicBoundingBox", GetType(EX_GeographicBoundingBox), IsNullable:=false)>  _
    Public Property geographicElement() As EX_GeographicBoundingBox()
        Get
            ' Returns the stored array itself. Replacing one box in it changes the next output
            ' without any call to the setter.
            Return Me.geographicElementField
        End Get
        Set
            Me.geographicElementField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a verticalElement carrying only the gco:nilReason attribute. No vertical extent
    ''' values can be held here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("verticalElement")>  _
    Public Property verticalElement() As gco_nilReason
        Get
            ' Returns only a nil-reason holder. On reading, a verticalElement that carries child
            ' content keeps just its gco:nilReason attribute, because gco_nilReason has no member
            ' for anything else.
            Return Me.verticalElementField
        End Get
        Set
            Me.verticalElementField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of an identificationInfo item in MD_Metadata.Items. Each MD_DataIdentification entry is
''' written as its own element directly inside the single identificationInfo, with no further
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_IdentificationInfo
    
    Private mD_DataIdentificationField() As MD_DataIdentification
    
    ''' <summary>
    ''' With no wrapper, reading collects every MD_DataIdentification child of one
    ''' identificationInfo into this array, in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MD_DataIdentification")>  _
    Public Property MD_DataIdentification() As MD_DataIdentification()
        Get
            Return Me.mD_DataIdentificationField
        End Get
        Set
            Me.mD_DataIdentificationField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of MD_DistributionInfo.MD_Distribution: formats as a flat list of distributionFormat
''' elements, and distributors as a three-level nested array. The two lists are independent, and
''' nothing links a given format to a given distributor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_Distribution
    
    Private distributionFormatField() As MD_DistributionFormat
    
    ''' <summary>
    ''' A jagged array, so each level can have its own length. For example, distributor(0) can hold
    ''' two contact arrays while distributor(1) holds one, and each of those can list a different
    ''' number of parties.
    ''' </summary>
    Private distributorField()()() As CI_ResponsibleParty
    
    ''' <summary>
    ''' XmlElement on an array writes one distributionFormat element per entry, with no wrapper,
    ''' unlike distributor below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("distributionFormat", GetType(MD_DistributionFormat), IsNullable:=false)>  _
    Public Property distributionFormat() As MD_DistributionFormat()
        Get
            ' Returns the stored array. Each entry is one distributionFormat element, which holds
            ' that entry's MD_Format list.
            Return Me.distributionFormatField
        End Get
        Set
            Me.distributionFormatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three array levels map to nested elements. The outer array becomes a distributor
    ''' wrapper. Each first-level entry becomes an MD_Distributor, each second-level entry a
    ''' distributorContact, and each innermost entry a CI_ResponsibleParty. For example,
    ''' distributor(1)(0)(2) is the third party in the first contact of the second distributor.
    ''' NestingLevel, not the order of the attributes, ties each name to its depth.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CI_ResponsibleParty", GetType(CI_ResponsibleParty), IsNullable:=false, NestingLevel:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("MD_Distributor", GetType(CI_ResponsibleParty()()), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("distributorContact", GetType(CI_ResponsibleParty()), IsNullable:=false, NestingLevel:=1)>  _
    Public Property distributor() As CI_ResponsibleParty()()()
        Get
            ' Returns the three-level array as stored. An inner array left Nothing is itself an
            ' entry of the level above, and how it is written follows the IsNullable settings on
            ' the matching XmlArrayItem.
            Return Me.distributorField
        End Get
        Set
            Me.distributorField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one format with name, version and specification, each a wrapper around a
''' gco:CharacterString child. name uses the _NF type and the other two use gco_CharacterString. The
''' XML shape is the same for both types, so the choice matters only where a type must be unique, as
''' in MD_Metadata.Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_Format
    
    ''' <summary>
    ''' An empty name wrapper is still written when it is set with CharacterString left Nothing.
    ''' Leave the property Nothing to omit the name element.
    ''' </summary>
    Private nameField As gco_CharacterString_NF
    
    Private versionField As gco_CharacterString
    
    Private specificationField As gco_CharacterString
    
    <System.Xml.Serialization.XmlElementAttribute("name")>  _
    Public Property name() As gco_CharacterString_NF
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written after name and before specification, following the declaration order of the
    ''' properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("version")>  _
    Public Property version() As gco_CharacterString
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("specification")>  _
    Public Property specification() As gco_CharacterString
        Get
            Return Me.specificationField
        End Get
        Set
            Me.specificationField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one distributionFormat element. It holds its MD_Format entries with no further
''' wrapper, so a distributionFormat can list several formats.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_DistributionFormat
    
    Private mD_FormatField() As MD_Format
    
    ''' <summary>
    ''' Each entry is written directly inside the enclosing distributionFormat element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MD_Format", GetType(MD_Format), IsNullable:=false)>  _
    Public Property MD_Format() As MD_Format()
        Get
            ' Returns the stored array. A Nothing or empty array leaves the enclosing
            ' distributionFormat element with no children.
            Return Me.mD_FormatField
        End Get
        Set
            Me.mD_FormatField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a distributionInfo item in MD_Metadata.Items. It holds one MD_Distribution, so a
''' second distribution needs another MD_DistributionInfo entry in Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_DistributionInfo
    
    Private mD_DistributionField As MD_Distribution
    
    <System.Xml.Serialization.XmlElementAttribute("MD_Distribution")>  _
    Public Property MD_Distribution() As MD_Distribution
        Get
            ' Returns the distribution, or Nothing. With Nothing, distributionInfo is written as
            ' an empty element.
            Return Me.mD_DistributionField
        End Get
        Set
            Me.mD_DistributionField = value
        End Set
    End Property
End Class

''' <summary>
''' Grid description held in MD_SpatialRepresentationInfo: a dimension count, per-axis details, cell
''' geometry codes and a transformation-parameter flag. These are written in that declaration order,
''' and each is left out while it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_GridSpatialRepresentation
    
    ''' <summary>
    ''' Text is held in numberOfDimensions.Integer.
    ''' </summary>
    Private numberOfDimensionsField As gco_Integer
    
    Private axisDimensionPropertiesField() As axisDimension
    
    ''' <summary>
    ''' Nothing limits the array's length, so one cellGeometry wrapper can hold several
    ''' MD_CellGeometryCode children.
    ''' </summary>
    Private cellGeometryField() As gmd_Code
    
    Private transformationParameterAvailabilityField As gco_Boolean
    
    ''' <summary>
    ''' numberOfDimensions is free text and is not tied to how many MD_Dimension entries exist.
    ''' Setting one never changes the other, so two dimensions need "2" here set separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("numberOfDimensions")>  _
    Public Property numberOfDimensions() As gco_Integer
        Get
            ' Returns the wrapper. The count is its Integer text, which nothing here computes from
            ' axisDimensionProperties.
            Return Me.numberOfDimensionsField
        End Get
        Set
            Me.numberOfDimensionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each axisDimension entry becomes its own axisDimensionProperties element and may hold
    ''' several MD_Dimension children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("axisDimensionProperties", GetType(axisDimension), IsNullable:=false)>  _
    Public Property axisDimensionProperties() As axisDimension()
        Get
            ' Returns the stored array. Entries are written as separate axisDimensionProperties
            ' elements in array order, so the first entry's dimensions come first in the output.
            Return Me.axisDimensionPropertiesField
        End Get
        Set
            Me.axisDimensionPropertiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped: a cellGeometry element holds one MD_CellGeometryCode per entry. topologyLevel,
    ''' dimensionName and geometricObjectType follow the same pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_CellGeometryCode", GetType(gmd_Code))>  _
    Public Property cellGeometry() As gmd_Code()
        Get
            ' Returns the stored array. An empty array writes an empty cellGeometry element, while
            ' Nothing writes none.
            Return Me.cellGeometryField
        End Get
        Set
            Me.cellGeometryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text is kept as given and never converted to a Boolean, so "1" and "true" both pass through
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("transformationParameterAvailability")>  _
    Public Property transformationParameterAvailability() As gco_Boolean
        Get
            ' Returns the wrapper. The flag is the text in
            ' transformationParameterAvailability.Boolean, kept as a String.
            Return Me.transformationParameterAvailabilityField
        End Get
        Set
            Me.transformationParameterAvailabilityField = value
        End Set
    End Property
End Class

''' <summary>
''' Vector description held in MD_SpatialRepresentationInfo. Topology level codes go in one wrapped
''' topologyLevel element, and geometric object groups are written as repeated geometricObjects
''' elements with no wrapper. An empty topologyLevel array still writes its wrapper; an empty
''' geometricObjects array writes nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_VectorSpatialRepresentation
    
    Private topologyLevelField() As gmd_Code
    
    ''' <summary>
    ''' Each Spatial_GeoObj becomes one geometricObjects element, which in turn holds its
    ''' MD_GeometricObjects children.
    ''' </summary>
    Private geometricObjectsField() As Spatial_GeoObj
    
    ''' <summary>
    ''' The wrapper takes the property name, topologyLevel, and its items are MD_TopologyLevelCode
    ''' code elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_TopologyLevelCode", GetType(gmd_Code))>  _
    Public Property topologyLevel() As gmd_Code()
        Get
            Return Me.topologyLevelField
        End Get
        Set
            Me.topologyLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written after topologyLevel, following declaration order. One geometricObjects element is
    ''' written per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("geometricObjects", GetType(Spatial_GeoObj), IsNullable:=false)>  _
    Public Property geometricObjects() As Spatial_GeoObj()
        Get
            Return Me.geometricObjectsField
        End Get
        Set
            Me.geometricObjectsField = value
        End Set
    End Property
End Class

''' <summary>
''' One grid axis: a wrapped list of dimension name codes, the size as gco:Integer text, and an
''' optional resolution. dimensionSize is not compared with numberOfDimensions or with anything
''' else.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_Dimension
    
    Private dimensionNameField() As gmd_Code
    
    Private dimensionSizeField As gco_Integer
    
    ''' <summary>
    ''' Optional. When set, its MD_DimensionResolution writes both a gco:Distance and a gco:Length
    ''' element, nil or not.
    ''' </summary>
    Private resolutionField As MD_DimensionResolution
    
    ''' <summary>
    ''' Wrapped: a dimensionName element holding one MD_DimensionNameTypeCode per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_DimensionNameTypeCode", GetType(gmd_Code))>  _
    Public Property dimensionName() As gmd_Code()
        Get
            Return Me.dimensionNameField
        End Get
        Set
            Me.dimensionNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The size stays as the text in dimensionSize.Integer. Nothing parses it or checks that it is
    ''' positive.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dimensionSize")>  _
    Public Property dimensionSize() As gco_Integer
        Get
            Return Me.dimensionSizeField
        End Get
        Set
            Me.dimensionSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("resolution")>  _
    Public Property resolution() As MD_DimensionResolution
        Get
            Return Me.resolutionField
        End Get
        Set
            Me.resolutionField = value
        End Set
    End Property
End Class

''' <summary>
''' Resolution of one axis, given as a distance, a length or both. Nothing here requires either one
''' to be set, or checks that the two agree when both are set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_DimensionResolution
    
    ''' <summary>
    ''' Distance is a gco type with a uom attribute and a text value, written directly as
    ''' gco:Distance with no extra gmd wrapper.
    ''' </summary>
    Private distanceField As Distance
    
    Private lengthField As Length
    
    ''' <summary>
    ''' Both properties are nullable, so one left Nothing is still written, as an empty gco:Distance
    ''' or gco:Length with xsi:nil="true". A document therefore shows both elements even when only
    ''' one resolution is set. Reading an xsi:nil element gives Nothing. Each element takes the
    ''' property name, so renaming either property renames the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco", IsNullable:=true)>  _
    Public Property Distance() As Distance
        Get
            Return Me.distanceField
        End Get
        Set
            Me.distanceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same mapping as Distance above: gco:Length, nillable, and named after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco", IsNullable:=true)>  _
    Public Property Length() As Length
        Get
            Return Me.lengthField
        End Get
        Set
            Me.lengthField = value
        End Set
    End Property
End Class

''' <summary>
''' One group of geometric objects: a wrapped list of object type codes and a count kept as text.
''' The count is not derived from anything and is not checked against the codes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_GeometricObjects
    
    Private geometricObjectTypeField() As gmd_Code
    
    Private geometricObjectCountField As gco_Integer
    
    ''' <summary>
    ''' Wrapped: a geometricObjectType element holding one MD_GeometricObjectTypeCode per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_GeometricObjectTypeCode", GetType(gmd_Code))>  _
    Public Property geometricObjectType() As gmd_Code()
        Get
            Return Me.geometricObjectTypeField
        End Get
        Set
            Me.geometricObjectTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written after geometricObjectType. The value is held as text in
    ''' geometricObjectCount.Integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("geometricObjectCount")>  _
    Public Property geometricObjectCount() As gco_Integer
        Get
            Return Me.geometricObjectCountField
        End Get
        Set
            Me.geometricObjectCountField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one geometricObjects element: zero or more MD_GeometricObjects children, written in
''' array order with no extra wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class Spatial_GeoObj
    
    Private mD_GeometricObjectsField() As MD_GeometricObjects
    
    <System.Xml.Serialization.XmlElementAttribute("MD_GeometricObjects", GetType(MD_GeometricObjects), IsNullable:=false)>  _
    Public Property MD_GeometricObjects() As MD_GeometricObjects()
        Get
            Return Me.mD_GeometricObjectsField
        End Get
        Set
            Me.mD_GeometricObjectsField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one axisDimensionProperties element. Its MD_Dimension entries are written directly
''' inside it, and with MD_Dimension left Nothing, axisDimensionProperties is written empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class axisDimension
    
    Private mD_DimensionField() As MD_Dimension
    
    <System.Xml.Serialization.XmlElementAttribute("MD_Dimension", GetType(MD_Dimension), IsNullable:=false)>  _
    Public Property MD_Dimension() As MD_Dimension()
        Get
            Return Me.mD_DimensionField
        End Get
        Set
            Me.mD_DimensionField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a spatialRepresentationInfo item in MD_Metadata.Items. It holds a grid and a vector
''' representation side by side, and nothing makes them exclusive: setting both writes both, grid
''' first as declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_SpatialRepresentationInfo
    
    Private mD_GridSpatialRepresentationField As MD_GridSpatialRepresentation
    
    Private mD_VectorSpatialRepresentationField As MD_VectorSpatialRepresentation
    
    <System.Xml.Serialization.XmlElementAttribute("MD_GridSpatialRepresentation")>  _
    Public Property MD_GridSpatialRepresentation() As MD_GridSpatialRepresentation
        Get
            ' Returns the grid description or Nothing. Both getters are independent, so a caller
            ' must check each one to know which representation is present.
            Return Me.mD_GridSpatialRepresentationField
        End Get
        Set
            Me.mD_GridSpatialRepresentationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("MD_VectorSpatialRepresentation")>  _
    Public Property MD_VectorSpatialRepresentation() As MD_VectorSpatialRepresentation
        Get
            Return Me.mD_VectorSpatialRepresentationField
        End Get
        Set
            Me.mD_VectorSpatialRepresentationField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a hierarchyLevel item in MD_Metadata.Items. It lists scope codes directly inside
''' hierarchyLevel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_HierarchyLevel
    
    Private mD_ScopeCodeField() As gmd_Code
    
    ''' <summary>
    ''' Each entry becomes its own MD_ScopeCode element with no wrapper. Because IsNullable is set,
    ''' a Nothing entry is written as an xsi:nil element rather than dropped, so the element count
    ''' matches the array length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MD_ScopeCode", IsNullable:=true)>  _
    Public Property MD_ScopeCode() As gmd_Code()
        Get
            Return Me.mD_ScopeCodeField
        End Get
        Set
            Me.mD_ScopeCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a referenceSystemInfo item in MD_Metadata.Items. Its only member is the nested array
''' of identifier codes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_ReferenceSystemInfo
    
    ''' <summary>
    ''' A jagged array: each referenceSystemIdentifier can hold its own number of RS_Identifier
    ''' entries, and each of those its own number of codes.
    ''' </summary>
    Private mD_ReferenceSystemField()()() As gco_CharacterString_NF
    
    ''' <summary>
    ''' Same nesting scheme as MD_Distribution.distributor. The property is written as an
    ''' MD_ReferenceSystem wrapper. Each first-level entry becomes a referenceSystemIdentifier, each
    ''' second-level entry an RS_Identifier, and each innermost entry a code. For example,
    ''' MD_ReferenceSystem(0)(0)(1).CharacterString is the text of the second code in the first
    ''' RS_Identifier of the first referenceSystemIdentifier.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("referenceSystemIdentifier", GetType(gco_CharacterString_NF()()), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("code", GetType(gco_CharacterString_NF), IsNullable:=false, NestingLevel:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RS_Identifier", GetType(gco_CharacterString_NF()), IsNullable:=false, NestingLevel:=1)>  _
    Public Property MD_ReferenceSystem() As gco_CharacterString_NF()()()
        Get
            ' Returns the stored nested array. The innermost entries are gco_CharacterString_NF
            ' objects, and each holds its code text in CharacterString.
            Return Me.mD_ReferenceSystemField
        End Get
        Set
            Me.mD_ReferenceSystemField = value
        End Set
    End Property
End Class

''' <summary>
''' One entry of MD_Metadata.language. It holds a single LanguageCode element, a gmd_Code with
''' codeList and codeListValue attributes and the code as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class Language
    
    Private languageCodeField As gmd_Code
    
    <System.Xml.Serialization.XmlElementAttribute("LanguageCode")>  _
    Public Property LanguageCode() As gmd_Code
        Get
            Return Me.languageCodeField
        End Get
        Set
            Me.languageCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of MD_Metadata.characterSet. It holds one MD_CharacterSetCode code element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_CharacterSet
    
    Private mD_CharacterSetCodeField As gmd_Code
    
    <System.Xml.Serialization.XmlElementAttribute("MD_CharacterSetCode")>  _
    Public Property MD_CharacterSetCode() As gmd_Code
        Get
            Return Me.mD_CharacterSetCodeField
        End Get
        Set
            Me.mD_CharacterSetCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of MD_Metadata.resourceMaintenance. Its one member is wrapped: a
''' maintenanceAndUpdateFrequency element holding one MD_MaintenanceFrequencyCode per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_MaintenanceInformation
    
    Private maintenanceAndUpdateFrequencyField() As gmd_Code
    
    ''' <summary>
    ''' An empty array still writes the wrapper with no codes. Leave the property Nothing to omit
    ''' maintenanceAndUpdateFrequency entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_MaintenanceFrequencyCode", GetType(gmd_Code))>  _
    Public Property maintenanceAndUpdateFrequency() As gmd_Code()
        Get
            Return Me.maintenanceAndUpdateFrequencyField
        End Get
        Set
            Me.maintenanceAndUpdateFrequencyField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one MD_DataIdentification: citations, an abstract, topic categories and extents,
''' written in that order. Citations and extents are wrapped arrays. Topic categories are repeated
''' elements with no wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_DataIdentification
    
    Private citationField() As CI_Citation
    
    ''' <summary>
    ''' One abstract only, written as abstract with a gco:CharacterString child.
    ''' </summary>
    Private abstractField As gco_CharacterString
    
    Private topicCategoryField() As gmd_TopicCategoryCode
    
    Private extentField() As EX_Extent
    
    ''' <summary>
    ''' Wrapped: one citation element holding a CI_Citation per entry. This is the same CI_Citation
    ''' type that MD_Metadata.Items writes directly under the root.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CI_Citation", GetType(CI_Citation))>  _
    Public Property citation() As CI_Citation()
        Get
            Return Me.citationField
        End Get
        Set
            Me.citationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("abstract")>  _
    Public Property abstract() As gco_CharacterString
        Get
            Return Me.abstractField
        End Get
        Set
            Me.abstractField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes a topicCategory element holding an MD_TopicCategoryCode child. The code
    ''' is plain text, with no codeList attributes, unlike the gmd_Code elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("topicCategory", GetType(gmd_TopicCategoryCode), IsNullable:=false)>  _
    Public Property topicCategory() As gmd_TopicCategoryCode()
        Get
            Return Me.topicCategoryField
        End Get
        Set
            Me.topicCategoryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped: one extent element holding an EX_Extent per entry. An empty array writes an empty
    ''' extent element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EX_Extent", GetType(EX_Extent))>  _
    Public Property extent() As EX_Extent()
        Get
            Return Me.extentField
        End Get
        Set
            Me.extentField = value
        End Set
    End Property
End Class

''' <summary>
''' A citation that holds only its title, written as title with a gco:CharacterString child. It is
''' used inside MD_DataIdentification.citation and also as a CI_Citation item directly under the
''' root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class CI_Citation
    
    Private titleField As gco_CharacterString
    
    <System.Xml.Serialization.XmlElementAttribute("title")>  _
    Public Property title() As gco_CharacterString
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a contact item in MD_Metadata.Items, wrapping one CI_ResponsibleParty. A
''' CI_ResponsibleParty placed straight into Items is instead written as a bare CI_ResponsibleParty
''' element without the contact wrapper, because each entry's runtime type picks its element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_Contact
    
    Private cI_ResponsiblePartyField As CI_ResponsibleParty
    
    <System.Xml.Serialization.XmlElementAttribute("CI_ResponsibleParty")>  _
    Public Property CI_ResponsibleParty() As CI_ResponsibleParty
        Get
            Return Me.cI_ResponsiblePartyField
        End Get
        Set
            Me.cI_ResponsiblePartyField = value
        End Set
    End Property
End Class

''' <summary>
''' One responsible party: individual and organisation names, nested online links and role codes,
''' written in declaration order. It is used by MD_Contact, by MD_Distribution.distributor and
''' directly in MD_Metadata.Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class CI_ResponsibleParty
    
    Private individualNameField As gco_CharacterString
    
    Private organisationNameField As gco_CharacterString
    
    ''' <summary>
    ''' A four-level jagged array. Only the innermost level holds gmd_URL objects; the outer three
    ''' levels only group them into the nested elements.
    ''' </summary>
    Private contactInfoField()()()() As gmd_URL
    
    Private roleField() As gmd_Code
    
    <System.Xml.Serialization.XmlElementAttribute("individualName")>  _
    Public Property individualName() As gco_CharacterString
        Get
            Return Me.individualNameField
        End Get
        Set
            Me.individualNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("organisationName")>  _
    Public Property organisationName() As gco_CharacterString
        Get
            Return Me.organisationNameField
        End Get
        Set
            Me.organisationNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nesting scheme as MD_Distribution.distributor, four levels deep. The property is written
    ''' as a contactInfo wrapper holding CI_Contact, onlineResource, CI_OnlineResource and linkage in
    ''' turn, so contactInfo(0)(0)(0)(0).URL is the first linkage URL.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CI_Contact", GetType(gmd_URL()()()), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("onlineResource", GetType(gmd_URL()()), IsNullable:=false, NestingLevel:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CI_OnlineResource", GetType(gmd_URL()), IsNullable:=false, NestingLevel:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("linkage", GetType(gmd_URL), IsNullable:=false, NestingLevel:=3)>  _
    Public Property contactInfo() As gmd_URL()()()()
        Get
            ' Returns the nested array as stored. For example, two links under one online resource
            ' are contactInfo(0)(0)(0)(0) and contactInfo(0)(0)(0)(1), written as two linkage
            ' elements inside one CI_OnlineResource.
            Return Me.contactInfoField
        End Get
        Set
            Me.contactInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped: one role element holding one CI_RoleCode per entry. An empty array writes an empty
    ''' role element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CI_RoleCode", GetType(gmd_Code))>  _
    Public Property role() As gmd_Code()
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a metadataConstraints item in MD_Metadata.Items, wrapping one MD_LegalConstraints. An
''' MD_LegalConstraints entry placed directly in Items is written without this wrapper, under its
''' own name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_Constraints
    
    Private mD_LegalConstraintsField As MD_LegalConstraints
    
    <System.Xml.Serialization.XmlElementAttribute("MD_LegalConstraints")>  _
    Public Property MD_LegalConstraints() As MD_LegalConstraints
        Get
            Return Me.mD_LegalConstraintsField
        End Get
        Set
            Me.mD_LegalConstraintsField = value
        End Set
    End Property
End Class

''' <summary>
''' Legal constraints: free-text use limitations repeated with no wrapper, then access and use
''' restriction codes, each list in its own wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_LegalConstraints
    
    ''' <summary>
    ''' Holds gco_CharacterString_NF entries, the same type that MD_Metadata.Items writes as
    ''' useLimitation at the root. Here this property's own attribute names them, so they are also
    ''' called useLimitation.
    ''' </summary>
    Private useLimitationField() As gco_CharacterString_NF
    
    Private accessConstraintsField() As gmd_Code
    
    Private useConstraintsField() As gmd_Code
    
    <System.Xml.Serialization.XmlElementAttribute("useLimitation", GetType(gco_CharacterString_NF), IsNullable:=false)>  _
    Public Property useLimitation() As gco_CharacterString_NF()
        Get
            Return Me.useLimitationField
        End Get
        Set
            Me.useLimitationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped in accessConstraints. useConstraints below uses the same item name,
    ''' MD_RestrictionCode, and the different wrapper names keep the two apart, so reading puts each
    ''' code in the right array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_RestrictionCode", GetType(gmd_Code))>  _
    Public Property accessConstraints() As gmd_Code()
        Get
            Return Me.accessConstraintsField
        End Get
        Set
            Me.accessConstraintsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped in useConstraints and written after accessConstraints, following declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MD_RestrictionCode", GetType(gmd_Code))>  _
    Public Property useConstraints() As gmd_Code()
        Get
            Return Me.useConstraintsField
        End Get
        Set
            Me.useConstraintsField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a contentInfo item in MD_Metadata.Items. Its only member is the list of feature type
''' names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class MD_ContentInfo
    
    Private mD_FeatureCatalogueDescriptionField() As gco_LocalName
    
    ''' <summary>
    ''' Written as an MD_FeatureCatalogueDescription wrapper holding one featureTypes element per
    ''' entry, each with a gco:LocalName child. With XmlArrayItem alone, the property name sets the
    ''' wrapper's name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("featureTypes", GetType(gco_LocalName))>  _
    Public Property MD_FeatureCatalogueDescription() As gco_LocalName()
        Get
            Return Me.mD_FeatureCatalogueDescriptionField
        End Get
        Set
            Me.mD_FeatureCatalogueDescriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Innermost entry of CI_ResponsibleParty.contactInfo. Each instance is one linkage element holding
''' a URL child in the gmd namespace of this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gmd_URL
    
    Private uRLField As String
    
    ''' <summary>
    ''' No attribute is given, so the element is named URL after the property. The text is written
    ''' as set and is not checked.
    ''' </summary>
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
End Class

''' <summary>
''' codeList and codeListValue are unqualified attributes, and Value is the element's own text.
''' Nothing keeps codeListValue and the text equal; each is written as set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gmd_Code
    
    ''' <summary>
    ''' Both attribute values and the text are plain Strings. None of them is checked against a list
    ''' of allowed codes, so any value round-trips unchanged.
    ''' </summary>
    Private codeListField As String
    
    Private codeListValueField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property codeList() As String
        Get
            Return Me.codeListField
        End Get
        Set
            Me.codeListField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property codeListValue() As String
        Get
            Return Me.codeListValueField
        End Get
        Set
            Me.codeListValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes Value the element's text content. With Value left Nothing and the attributes
    ''' set, the element is written empty, carrying only its attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of a topicCategory element: one MD_TopicCategoryCode child whose text is the code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gmd_TopicCategoryCode
    
    Private mD_TopicCategoryCodeField As String
    
    ''' <summary>
    ''' With no attribute, the element takes the property name, MD_TopicCategoryCode, in this type's
    ''' gmd namespace, and holds the String as text.
    ''' </summary>
    Public Property MD_TopicCategoryCode() As String
        Get
            Return Me.mD_TopicCategoryCodeField
        End Get
        Set
            Me.mD_TopicCategoryCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' gco:Distance, written with a uom attribute and the value as text. Its XmlRoot in the gco
''' namespace lets it also be serialized on its own as gco:Distance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gco"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.isotc211.org/2005/gco", IsNullable:=true)>  _
Public Class Distance
    
    ''' <summary>
    ''' uom and the value are plain strings. The value is not parsed, and the unit is not checked
    ''' against it. Length below has the same shape.
    ''' </summary>
    Private uomField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' uom is an unqualified attribute, so it is written with no prefix even though the element
    ''' itself is in the gco namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property uom() As String
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is the element's text, so "12.5" with uom "m" is written as a gco:Distance whose
    ''' text is 12.5 and whose uom attribute is m.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as Distance, written as gco:Length. The two are separate types, so a Distance object
''' cannot be assigned to MD_DimensionResolution.Length, nor a Length to Distance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gco"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.isotc211.org/2005/gco", IsNullable:=true)>  _
Public Class Length
    
    Private uomField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property uom() As String
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a gco:CharacterString child element rather than text of its own. With CharacterString left
''' Nothing, the wrapper is written with no child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_CharacterString
    
    ''' <summary>
    ''' The element is named CharacterString in the gco namespace. With a gco prefix added to
    ''' MD_Metadata.xmlns, it appears as gco:CharacterString.
    ''' </summary>
    Private characterStringField As String
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property CharacterString() As String
        Get
            Return Me.characterStringField
        End Get
        Set
            Me.characterStringField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as gco_CharacterString but a separate type. Only this type, not gco_CharacterString,
''' is accepted in MD_Metadata.Items, where it is written as useLimitation. Its XmlRoot lets it also
''' be serialized on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.isotc211.org/2005/gmd", IsNullable:=false)>  _
Public Class gco_CharacterString_NF
    
    ''' <summary>
    ''' Same mapping as gco_CharacterString.CharacterString. Only the containing type differs, which
    ''' lets MD_Metadata.Items tell the two apart.
    ''' </summary>
    Private characterStringField As String
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property CharacterString() As String
        Get
            Return Me.characterStringField
        End Get
        Set
            Me.characterStringField = value
        End Set
    End Property
End Class

''' <summary>
''' A gco:CharacterString child and a gco:nilReason attribute, either of which may be left Nothing.
''' With only nilReason set, the element is written empty, carrying the attribute alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.isotc211.org/2005/gmd", IsNullable:=false)>  _
Public Class gco_StringNil_NF
    
    Private characterStringField As String
    
    Private nilReasonField As String
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property CharacterString() As String
        Get
            Return Me.characterStringField
        End Get
        Set
            Me.characterStringField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text and nilReason can both be set at once. Nothing prevents it, and both are then written,
    ''' the attribute on the element and the text in its child.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Qualified, [Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property nilReason() As String
        Get
            Return Me.nilReasonField
        End Get
        Set
            Me.nilReasonField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper whose only child is gco:Date, used for the dateStamp item in MD_Metadata.Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_Date
    
    Private dateField As String
    
    ''' <summary>
    ''' Date is bracketed because it is a Visual Basic keyword; the element is still named Date. The
    ''' text is kept as a String and not parsed, so any date format round-trips unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property [Date]() As String
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_Boolean
    
    Private booleanField As String
    
    ''' <summary>
    ''' Boolean is bracketed to escape the keyword, and the element is still named Boolean in the
    ''' gco namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property [Boolean]() As String
        Get
            Return Me.booleanField
        End Get
        Set
            Me.booleanField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_Integer
    
    ''' <summary>
    ''' Kept as text, so "007" is written back as "007" instead of 7.
    ''' </summary>
    Private integerField As String
    
    ''' <summary>
    ''' Integer is bracketed to escape the keyword. The element is written as gco:Integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property [Integer]() As String
        Get
            Return Me.integerField
        End Get
        Set
            Me.integerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_Decimal
    
    ''' <summary>
    ''' Kept as text, so the exact digits survive. For example, "-99.1300" round-trips as
    ''' "-99.1300", where a Double would write -99.13.
    ''' </summary>
    Private decimalField As String
    
    ''' <summary>
    ''' Decimal is bracketed to escape the keyword. The element is written as gco:Decimal with the
    ''' stored text unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property [Decimal]() As String
        Get
            Return Me.decimalField
        End Get
        Set
            Me.decimalField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only a gco:nilReason attribute and no child content. It is used for
''' EX_Extent.verticalElement.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_nilReason
    
    Private nilReasonField As String
    
    ''' <summary>
    ''' Qualified form with the gco namespace writes the attribute as gco:nilReason. Unqualified
    ''' attributes belong to no namespace, so without this it would be written, and looked for when
    ''' reading, as a bare nilReason.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Qualified, [Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property nilReason() As String
        Get
            Return Me.nilReasonField
        End Get
        Set
            Me.nilReasonField = value
        End Set
    End Property
End Class

''' <summary>
''' Content of one featureTypes entry, holding a gco:LocalName child whose text is the name as set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.isotc211.org/2005/gmd")>  _
Public Class gco_LocalName
    
    Private localNameField As String
    
    ''' <summary>
    ''' The element is named LocalName in the gco namespace. Its text is a plain String, not checked
    ''' against any feature catalogue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.isotc211.org/2005/gco")>  _
    Public Property LocalName() As String
        Get
            Return Me.localNameField
        End Get
        Set
            Me.localNameField = value
        End Set
    End Property
End Class

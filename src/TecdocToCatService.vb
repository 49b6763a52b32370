
'''<remarks/>
<Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleByIdsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ChildNodesPatternRecord)),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorByIdsRecord)),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CountriesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CountryGroupsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(KeyValuesForTraderModeRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(Criteria2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(BrandsForAssortmentRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ManufacturerInfosByIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ManufacturerInfosById2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleManufacturers2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleManufacturers3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleModels2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleModels3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxisConfigurationsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ConstructionTypesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(FuelTypesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByCarTypeManuIdTermRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByCarTypeManuIdTerm2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByCarTypeManuIdModelIdCriteria2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByCarTypeManuIdModelIdCriteria3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleSimplifiedSelection3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorCodesByCarIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleSimplifiedSelection4Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByKTypeNumberRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByMotorRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByMotor2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByMarkRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByVendorIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByVendorId2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleIdsByKeyNumberPlates3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleByIdsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VehicleByIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleByCarIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CabsByCarIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(SecondaryTypesByCarIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(WheelBasesByCarIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxlesManufacturers2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleModelsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleBrakeSizesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleStylesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleTypesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleIdByTypeManCriteria2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleIdByTypeManCriteria3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleKeyNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleIdByKeyNumberRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleByIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleDetailsByIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AxleWheelbasesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorManufacturers2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorIdsByManuIdCriteriaRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorIdsByManuIdCriteria2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorsByCarTypeManuIdTermRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorsByCarTypeManuIdTerm2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(EngineIdsByTecDocEngineNoRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(LanguagesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MotorByIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VendorIdsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VendorIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MarkByIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ShortCuts2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ChildNodesAllLinkingTarget2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ChildNodesAllLinkingTargetShortCut2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(GenericArticlesByManufacturer4Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(GenericArticlesByManufacturer5Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(GenericArticlesByManufacturer6Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleIdPair)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticlesByIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AssignedArticleAttributsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleDocumentsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(AssignedArticleInfosRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticlePricesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(EanNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ImmediateAttributsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ImmediateInfosRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(MainArticlesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticlePricesNormalAustauschRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleOENumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ReplacedByNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ReplacedNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(UsageNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleIds3Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleDirectSearchAllNumbersRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(RequiredAttributesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CriteriaAttributesByCriteriaArticlesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CriteriaFilterArticlesByValuesRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CriteriaFilterArticlesByValuesNumericRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CriteriaFilterArticlesByValuesIntervalRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ThumbnailByArticleIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CsgDocumentDataByArticleId2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticlePartList2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CoordinatesByArticleDocumentRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(CsgDocumentsByArticleIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleHasAccessoryListRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleAccessoryList4Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleAccessoryImmediateAttributsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleLinkedAllLinkingTargetRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleLinkedAllLinkingTargetManufacturerRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(LinkedArticlePair)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleLinkedAllLinkingTargetsByIds2Record)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ImmediateAttributsLinkedElementsRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleLinkedMotorsByIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(ArticleLinkedVehiclesByIdRecord)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(VersionInfoRequestSrc)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(DynamicAddressRequestSrc)),  _
 Global.System.Xml.Serialization.SoapIncludeAttribute(GetType(DynamicAddressResponseSrc)),  _
 Global.System.Web.Services.WebServiceBindingAttribute(Name:="TecdocToCat", [Namespace]:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TecdocToCatService
    Inherits Global.System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each field here is a SendOrPostCallback, the delegate type that
    ''' SoapHttpClientProtocol.InvokeAsync takes to report that a call has finished. One field
    ''' belongs to one operation, and each is named after the event of the same operation, for
    ''' example getLoadOperationCompleted goes with getLoadCompleted. Keep that one-to-one
    ''' pairing when an operation is added or removed, so that finishing one call never raises
    ''' another operation's event. Like every reference field in Visual Basic, it holds Nothing
    ''' until something assigns it.
    ''' </summary>
    Private getLoadOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The completion delegate runs through the AsyncOperation that InvokeAsync creates, so it
    ''' is posted to the SynchronizationContext that was current when the call started. In a UI
    ''' application the Completed handler therefore runs on the thread that made the call. With
    ''' no context, it runs on a thread-pool thread.
    ''' </summary>
    Private getTargetOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with the getLanguagesCompleted event declared further down, whose delegate type is
    ''' getLanguagesCompletedEventHandler. A record type with the same stem, LanguagesRecord, is
    ''' among the types named by this class's SoapInclude attributes, which let XmlSerializer
    ''' recognise that type in SOAP-encoded messages.
    ''' </summary>
    Private getLanguagesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The state argument a SendOrPostCallback receives here is the InvokeCompletedEventArgs
    ''' that the base class builds. It carries the results, any Error and the Cancelled flag. A
    ''' failed call ends up in that Error rather than as an exception on the calling thread.
    ''' </summary>
    Private getCountriesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCountryGroupsCompleted. CountryGroupsRecord appears in the SoapInclude list
    ''' on the class, next to CountriesRecord, which belongs with the getCountries field above.
    ''' </summary>
    Private getCountryGroupsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with the getKeyValuesForTraderModeCompleted event. The record type
    ''' KeyValuesForTraderModeRecord, with the same stem, is registered on the class through a
    ''' SoapIncludeAttribute.
    ''' </summary>
    Private getKeyValuesForTraderModeOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Numbered variants, such as getCriteria2 next to the unnumbered names, are separate
    ''' service operations with their own delegate and event. A handler attached to one variant
    ''' never sees results from another.
    ''' </summary>
    Private getCriteria2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with getBrandsForAssortmentCompleted, whose handler must match
    ''' getBrandsForAssortmentCompletedEventHandler. BrandsForAssortmentRecord is among the
    ''' SoapInclude types on the class.
    ''' </summary>
    Private getBrandsForAssortmentOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getManufacturerInfosByIdCompleted. It is kept apart from the numbered form
    ''' below, and each form has its own record type in the SoapInclude list:
    ''' ManufacturerInfosByIdRecord here and ManufacturerInfosById2Record for version 2.
    ''' </summary>
    Private getManufacturerInfosByIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getManufacturerInfosById2Completed only, so a handler on the unnumbered event
    ''' never receives this operation's results. ManufacturerInfosById2Record is the SoapInclude
    ''' type with the same stem.
    ''' </summary>
    Private getManufacturerInfosById2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleManufacturers2Completed. No unnumbered vehicle manufacturer field is
    ''' declared in this class, so versions 2 and 3 are the only two completion paths for this
    ''' lookup.
    ''' </summary>
    Private getVehicleManufacturers2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleManufacturers3Completed. VehicleManufacturers3Record is registered on
    ''' the class next to VehicleManufacturers2Record, one record type per version.
    ''' </summary>
    Private getVehicleManufacturers3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleModels2Completed. Versions 2 and 3 are the only vehicle model forms
    ''' that have a field here, and each has a record type with the same stem in the SoapInclude
    ''' list.
    ''' </summary>
    Private getVehicleModels2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getVehicleModels3Completed. To retire version 2 while keeping version 3, remove
    ''' the version 2 field and event together and leave this pair as it is.
    ''' </summary>
    Private getVehicleModels3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxisConfigurationsCompleted. AxisConfigurationsRecord is one of the types the
    ''' class lists through SoapIncludeAttribute.
    ''' </summary>
    Private getAxisConfigurationsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getConstructionTypesCompleted. ConstructionTypesRecord, the record type with the
    ''' same stem, is named in the class's SoapInclude attributes.
    ''' </summary>
    Private getConstructionTypesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getFuelTypesCompleted, whose handler type is getFuelTypesCompletedEventHandler.
    ''' FuelTypesRecord is registered on the class through SoapIncludeAttribute.
    ''' </summary>
    Private getFuelTypesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleIdsByCarTypeManuIdTermCompleted. The unnumbered and version 2 forms of
    ''' this search each have their own field and their own record type,
    ''' VehicleIdsByCarTypeManuIdTermRecord for this one.
    ''' </summary>
    Private getVehicleIdsByCarTypeManuIdTermOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByCarTypeManuIdTerm2Completed. VehicleIdsByCarTypeManuIdTerm2Record
    ''' is the SoapInclude type with the same stem.
    ''' </summary>
    Private getVehicleIdsByCarTypeManuIdTerm2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getVehicleIdsByCarTypeManuIdModelIdCriteria2Completed. This search has no
    ''' unnumbered field here, so versions 2 and 3 are its only completion paths.
    ''' </summary>
    Private getVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByCarTypeManuIdModelIdCriteria3Completed.
    ''' VehicleIdsByCarTypeManuIdModelIdCriteria3Record is listed among the class's SoapInclude
    ''' types.
    ''' </summary>
    Private getVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleSimplifiedSelection2Completed. Among the simplified selection records,
    ''' the SoapInclude list names only VehicleSimplifiedSelection3Record and
    ''' VehicleSimplifiedSelection4Record, and none for version 2.
    ''' </summary>
    Private getVehicleSimplifiedSelection2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleSimplifiedSelection3Completed. Versions 2, 3 and 4 of the simplified
    ''' selection each complete through a different event, so handling one version does not cover
    ''' the others.
    ''' </summary>
    Private getVehicleSimplifiedSelection3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getVehicleSimplifiedSelection4Completed. VehicleSimplifiedSelection4Record is the
    ''' SoapInclude type with the same stem.
    ''' </summary>
    Private getVehicleSimplifiedSelection4OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByKTypeNumberCompleted. VehicleIdsByKTypeNumberRecord is named in
    ''' the class's SoapInclude attributes.
    ''' </summary>
    Private getVehicleIdsByKTypeNumberOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleIdsByMotorCompleted. The unnumbered motor search and its version 2 each
    ''' have a record type in the SoapInclude list, VehicleIdsByMotorRecord for this one.
    ''' </summary>
    Private getVehicleIdsByMotorOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByMotor2Completed. VehicleIdsByMotor2Record is its record type with
    ''' the same stem.
    ''' </summary>
    Private getVehicleIdsByMotor2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getVehicleIdsByMarkCompleted. VehicleIdsByMarkRecord is registered on the class
    ''' through SoapIncludeAttribute.
    ''' </summary>
    Private getVehicleIdsByMarkOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByVendorIdCompleted. The vendor id search, like the motor search,
    ''' comes in an unnumbered form and a version 2, each with its own field.
    ''' </summary>
    Private getVehicleIdsByVendorIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleIdsByVendorId2Completed. VehicleIdsByVendorId2Record is the SoapInclude
    ''' type with the same stem.
    ''' </summary>
    Private getVehicleIdsByVendorId2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleIdsByKeyNumberPlates3Completed. Version 3 is the only key number plate
    ''' search with a field here, and VehicleIdsByKeyNumberPlates3Record is registered for it.
    ''' </summary>
    Private getVehicleIdsByKeyNumberPlates3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The vehicle lookups by id come as a plain form, a StringList form, a 2 form, a 2
    ''' StringList form and a 2 Single form. Each one has its own field and its own Completed
    ''' event, so a caller must handle the event of the exact variant it started.
    ''' </summary>
    Private getVehicleByIdsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVehicleByIdsStringListCompleted. The SoapInclude list has no record type named
    ''' for the StringList form; only VehicleByIdsRecord and VehicleByIds2Record appear for this
    ''' family.
    ''' </summary>
    Private getVehicleByIdsStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleByIds2Completed, and with VehicleByIds2Record among the SoapInclude
    ''' types.
    ''' </summary>
    Private getVehicleByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getVehicleByIds2StringListCompleted. Removing this field without removing that
    ''' event, or the other way round, breaks the one-to-one pairing the other fields keep.
    ''' </summary>
    Private getVehicleByIds2StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVehicleByIds2SingleCompleted. The Single form appears only in version 2 of
    ''' this family, so there is no unnumbered Single field.
    ''' </summary>
    Private getVehicleByIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getAxlesManufacturers2Completed. The type name has the plural Axles, unlike the
    ''' other axle fields, and the record AxlesManufacturers2Record uses the same spelling; the
    ''' field, event and record names must keep matching if it is renamed.
    ''' </summary>
    Private getAxlesManufacturers2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleModelsCompleted. AxleModelsRecord is among the types the class registers
    ''' through SoapIncludeAttribute.
    ''' </summary>
    Private getAxleModelsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getAxleBrakeSizesCompleted. AxleBrakeSizesRecord is the SoapInclude type with the
    ''' same stem.
    ''' </summary>
    Private getAxleBrakeSizesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleStylesCompleted, whose handler must match
    ''' getAxleStylesCompletedEventHandler. AxleStylesRecord appears in the SoapInclude list.
    ''' </summary>
    Private getAxleStylesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getAxleTypesCompleted. AxleTypesRecord is registered on the class next to the
    ''' other axle records.
    ''' </summary>
    Private getAxleTypesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleIdByTypeManCriteria2Completed. This axle search has only versions 2 and 3
    ''' here, each with its own record type in the SoapInclude list.
    ''' </summary>
    Private getAxleIdByTypeManCriteria2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getAxleIdByTypeManCriteria3Completed. AxleIdByTypeManCriteria3Record is the
    ''' record type with the same stem.
    ''' </summary>
    Private getAxleIdByTypeManCriteria3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleKeyNumbersCompleted. AxleKeyNumbersRecord is named in the class's
    ''' SoapInclude attributes.
    ''' </summary>
    Private getAxleKeyNumbersOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getAxleIdByKeyNumberCompleted, which is a separate event from
    ''' getAxleKeyNumbersCompleted above even though the names are close. AxleIdByKeyNumberRecord is
    ''' registered for it.
    ''' </summary>
    Private getAxleIdByKeyNumberOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The axle lookups by id follow the same five-way split as the vehicle lookups. Each
    ''' variant completes only through its own event.
    ''' </summary>
    Private getAxleByIdsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleByIdsStringListCompleted. As in the vehicle family, the SoapInclude list
    ''' has no record named for the StringList form, only AxleByIdsRecord and AxleByIds2Record.
    ''' </summary>
    Private getAxleByIdsStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getAxleByIds2Completed, and to AxleByIds2Record in the SoapInclude list.
    ''' </summary>
    Private getAxleByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAxleByIds2StringListCompleted. Handlers for the version 2 plain and
    ''' StringList forms must be attached separately.
    ''' </summary>
    Private getAxleByIds2StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getAxleByIds2SingleCompleted. The Single form exists only for version 2 here,
    ''' matching the vehicle and motor families.
    ''' </summary>
    Private getAxleByIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMotorManufacturers2Completed. Version 2 is the only motor manufacturer field
    ''' in this class, and MotorManufacturers2Record is registered for it.
    ''' </summary>
    Private getMotorManufacturers2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getMotorIdsByManuIdCriteriaCompleted. The unnumbered form and version 2 both have
    ''' record types in the SoapInclude list, MotorIdsByManuIdCriteriaRecord for this one.
    ''' </summary>
    Private getMotorIdsByManuIdCriteriaOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMotorIdsByManuIdCriteria2Completed. MotorIdsByManuIdCriteria2Record is the
    ''' SoapInclude type with the same stem.
    ''' </summary>
    Private getMotorIdsByManuIdCriteria2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getMotorsByCarTypeManuIdTermCompleted. This uses the plural Motors, unlike the
    ''' MotorIds fields above, and MotorsByCarTypeManuIdTermRecord keeps that spelling.
    ''' </summary>
    Private getMotorsByCarTypeManuIdTermOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMotorsByCarTypeManuIdTerm2Completed. MotorsByCarTypeManuIdTerm2Record is
    ''' listed among the SoapInclude types.
    ''' </summary>
    Private getMotorsByCarTypeManuIdTerm2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getEngineIdsByTecDocEngineNoCompleted. It is the only engine field in the class;
    ''' EngineIdsByTecDocEngineNoRecord is registered for it.
    ''' </summary>
    Private getEngineIdsByTecDocEngineNoOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The motor lookups by id repeat the same five-way split, with one delegate and one event
    ''' per variant.
    ''' </summary>
    Private getMotorByIdsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMotorByIdsStringListCompleted. The SoapInclude list names MotorByIdsRecord
    ''' and MotorByIds2Record for this family, and no StringList record.
    ''' </summary>
    Private getMotorByIdsStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getMotorByIds2Completed, and with MotorByIds2Record among the SoapInclude types.
    ''' </summary>
    Private getMotorByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMotorByIds2StringListCompleted, an event separate from the plain version 2
    ''' event above.
    ''' </summary>
    Private getMotorByIds2StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getMotorByIds2SingleCompleted. The Single form again appears only under version
    ''' 2.
    ''' </summary>
    Private getMotorByIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getVendorIdsCompleted. VendorIdsRecord is registered on the class through
    ''' SoapIncludeAttribute.
    ''' </summary>
    Private getVendorIdsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getVendorIds2Completed. VendorIds2Record is the SoapInclude type with the same
    ''' stem, separate from VendorIdsRecord.
    ''' </summary>
    Private getVendorIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getMarkByIdCompleted. MarkByIdRecord appears in the class's SoapInclude list.
    ''' </summary>
    Private getMarkByIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getShortCuts2Completed, an event separate from getLinkedShortCutsCompleted.
    ''' ShortCuts2Record is registered for it.
    ''' </summary>
    Private getShortCuts2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Linked forms, such as getLinkedShortCuts and getLinkedChildNodesAllLinkingTarget,
    ''' are operations distinct from their unlinked counterparts. Their results come back only
    ''' through their own events.
    ''' </summary>
    Private getLinkedShortCutsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getChildNodesAllLinkingTarget2Completed. ChildNodesAllLinkingTarget2Record is
    ''' among the SoapInclude types; the Linked counterpart has no record named for it.
    ''' </summary>
    Private getChildNodesAllLinkingTarget2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getLinkedChildNodesAllLinkingTargetCompleted. Unlike the plain form above, this
    ''' name has no version number, so its field and event names carry no digit.
    ''' </summary>
    Private getLinkedChildNodesAllLinkingTargetOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getChildNodesAllLinkingTargetShortCut2Completed.
    ''' ChildNodesAllLinkingTargetShortCut2Record is the SoapInclude type with the same stem.
    ''' </summary>
    Private getChildNodesAllLinkingTargetShortCut2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getLinkedChildNodesAllLinkingTargetShortCutCompleted, the Linked counterpart of
    ''' the field above.
    ''' </summary>
    Private getLinkedChildNodesAllLinkingTargetShortCutOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getChildNodesPatternCompleted. ChildNodesPatternRecord is named in the class's
    ''' SoapInclude attributes.
    ''' </summary>
    Private getChildNodesPatternOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' getGenericArticlesByManufacturer4 and 6 each have plain, StringList and Single forms.
    ''' Version 5 has only plain and Single forms, so there is no StringList completion for
    ''' version 5.
    ''' </summary>
    Private getGenericArticlesByManufacturer4OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getGenericArticlesByManufacturer4StringListCompleted.
    ''' GenericArticlesByManufacturer4Record is the only version 4 record in the SoapInclude list;
    ''' no StringList or Single record is named.
    ''' </summary>
    Private getGenericArticlesByManufacturer4StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getGenericArticlesByManufacturer4SingleCompleted.
    ''' </summary>
    Private getGenericArticlesByManufacturer4SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getGenericArticlesByManufacturer5Completed. GenericArticlesByManufacturer5Record
    ''' is registered on the class for this version.
    ''' </summary>
    Private getGenericArticlesByManufacturer5OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getGenericArticlesByManufacturer5SingleCompleted, the only other version 5 form.
    ''' </summary>
    Private getGenericArticlesByManufacturer5SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getGenericArticlesByManufacturer6Completed. GenericArticlesByManufacturer6Record
    ''' is its record type with the same stem.
    ''' </summary>
    Private getGenericArticlesByManufacturer6OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getGenericArticlesByManufacturer6StringListCompleted.
    ''' </summary>
    Private getGenericArticlesByManufacturer6StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getGenericArticlesByManufacturer6SingleCompleted, which ends the version 6 group
    ''' of three.
    ''' </summary>
    Private getGenericArticlesByManufacturer6SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getArticlesByIds2Completed. ArticlesByIds2Record is among the SoapInclude types;
    ''' this operation has no StringList or Single field here.
    ''' </summary>
    Private getArticlesByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The article id searches in versions 2 and 3 each have plain, StringList and Single
    ''' forms. Several calls may be outstanding at once on one instance, but each needs its own
    ''' userState object, because the base class rejects a userState that is already in use by a
    ''' pending call.
    ''' </summary>
    Private getArticleIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getArticleIds2StringListCompleted. Only ArticleIds2Record and ArticleIds3Record
    ''' are named in the SoapInclude list for these searches.
    ''' </summary>
    Private getArticleIds2StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getArticleIds2SingleCompleted.
    ''' </summary>
    Private getArticleIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getArticleIds3Completed. ArticleIds3Record is the SoapInclude type with the same
    ''' stem.
    ''' </summary>
    Private getArticleIds3OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getArticleIds3StringListCompleted.
    ''' </summary>
    Private getArticleIds3StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getArticleIds3SingleCompleted, the last of the six article id completion paths.
    ''' </summary>
    Private getArticleIds3SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' getAssignedArticlesByIds2 has only a plain and a Single form, and no StringList form.
    ''' </summary>
    Private getAssignedArticlesByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getAssignedArticlesByIds2SingleCompleted. The SoapInclude list names no record
    ''' type with the AssignedArticlesByIds2 stem.
    ''' </summary>
    Private getAssignedArticlesByIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getArticleDirectSearchAllNumbers2Completed. The SoapInclude list names
    ''' ArticleDirectSearchAllNumbersRecord, which has no version digit.
    ''' </summary>
    Private getArticleDirectSearchAllNumbers2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getDirectArticlesByIds2Completed. This direct lookup comes in plain, StringList
    ''' and Single forms, each with its own field.
    ''' </summary>
    Private getDirectArticlesByIds2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getDirectArticlesByIds2StringListCompleted.
    ''' </summary>
    Private getDirectArticlesByIds2StringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getDirectArticlesByIds2SingleCompleted.
    ''' </summary>
    Private getDirectArticlesByIds2SingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getRequiredAttributesCompleted. RequiredAttributesRecord is registered on the
    ''' class through SoapIncludeAttribute.
    ''' </summary>
    Private getRequiredAttributesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaAttributesByCriteriaArticlesCompleted.
    ''' CriteriaAttributesByCriteriaArticlesRecord is the one record type named for this family in
    ''' the SoapInclude list.
    ''' </summary>
    Private getCriteriaAttributesByCriteriaArticlesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getCriteriaAttributesByCriteriaArticlesStringListCompleted.
    ''' </summary>
    Private getCriteriaAttributesByCriteriaArticlesStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaAttributesByCriteriaArticlesSingleCompleted, the third form of this
    ''' family.
    ''' </summary>
    Private getCriteriaAttributesByCriteriaArticlesSingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The three criteria filter families, by values, numeric and interval, each come in plain,
    ''' StringList and Single forms. That gives nine separate completion paths in total.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getCriteriaFilterArticlesByValuesStringListCompleted. The SoapInclude list has
    ''' one record per filter family, here CriteriaFilterArticlesByValuesRecord, and none per form.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaFilterArticlesByValuesSingleCompleted.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesSingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getCriteriaFilterArticlesByValuesNumericCompleted.
    ''' CriteriaFilterArticlesByValuesNumericRecord is the record named for the numeric family.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesNumericOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaFilterArticlesByValuesNumericStringListCompleted.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesNumericStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getCriteriaFilterArticlesByValuesNumericSingleCompleted.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesNumericSingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaFilterArticlesByValuesIntervalCompleted.
    ''' CriteriaFilterArticlesByValuesIntervalRecord is registered for the interval family.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesIntervalOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getCriteriaFilterArticlesByValuesIntervalStringListCompleted.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCriteriaFilterArticlesByValuesIntervalSingleCompleted, the last of the
    ''' criteria filter fields.
    ''' </summary>
    Private getCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The document operations, from getArticleDocuments through getArticleDocumentsByDocId,
    ''' each complete on their own event. This includes the thumbnail and coordinate lookups.
    ''' </summary>
    Private getArticleDocumentsOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getThumbnailByArticleIdCompleted. ThumbnailByArticleIdRecord appears in the
    ''' class's SoapInclude list.
    ''' </summary>
    Private getThumbnailByArticleIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCsgDocumentDataByArticleId2Completed. CsgDocumentDataByArticleId2Record is
    ''' the SoapInclude type with the same stem.
    ''' </summary>
    Private getCsgDocumentDataByArticleId2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getCsgDocumentsByArticleIdCompleted, an event separate from the document data
    ''' event above. CsgDocumentsByArticleIdRecord is registered for it.
    ''' </summary>
    Private getCsgDocumentsByArticleIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getCoordinatesByArticleDocumentCompleted. CoordinatesByArticleDocumentRecord is
    ''' among the SoapInclude types.
    ''' </summary>
    Private getCoordinatesByArticleDocumentOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Belongs to getArticleDocumentsByDocIdCompleted. The SoapInclude list names
    ''' ArticleDocumentsRecord but no record with the ByDocId stem.
    ''' </summary>
    Private getArticleDocumentsByDocIdOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getArticleHasAccessoryListCompleted. ArticleHasAccessoryListRecord is registered
    ''' on the class through SoapIncludeAttribute.
    ''' </summary>
    Private getArticleHasAccessoryListOperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Goes with getArticleAccessoryList4Completed. ArticleAccessoryList4Record is the record type
    ''' with the same stem, and version 4 is the only accessory list field here.
    ''' </summary>
    Private getArticleAccessoryList4OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Paired with getArticlePartList2Completed, the last event the class declares.
    ''' ArticlePartList2Record is among the SoapInclude types.
    ''' </summary>
    Private getArticlePartList2OperationCompleted As Global.System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Starts False, as every Visual Basic Boolean field does, until it is assigned.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Event getLoadCompleted As getLoadCompletedEventHandler
    
    '''<remarks/>
    Public Event getTargetCompleted As getTargetCompletedEventHandler
    
    '''<remarks/>
    Public Event getLanguagesCompleted As getLanguagesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCountriesCompleted As getCountriesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCountryGroupsCompleted As getCountryGroupsCompletedEventHandler
    
    '''<remarks/>
    Public Event getKeyValuesForTraderModeCompleted As getKeyValuesForTraderModeCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteria2Completed As getCriteria2CompletedEventHandler
    
    '''<remarks/>
    Public Event getBrandsForAssortmentCompleted As getBrandsForAssortmentCompletedEventHandler
    
    '''<remarks/>
    Public Event getManufacturerInfosByIdCompleted As getManufacturerInfosByIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getManufacturerInfosById2Completed As getManufacturerInfosById2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleManufacturers2Completed As getVehicleManufacturers2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleManufacturers3Completed As getVehicleManufacturers3CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleModels2Completed As getVehicleModels2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleModels3Completed As getVehicleModels3CompletedEventHandler
    
    '''<remarks/>
    Public Event getAxisConfigurationsCompleted As getAxisConfigurationsCompletedEventHandler
    
    '''<remarks/>
    Public Event getConstructionTypesCompleted As getConstructionTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getFuelTypesCompleted As getFuelTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByCarTypeManuIdTermCompleted As getVehicleIdsByCarTypeManuIdTermCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByCarTypeManuIdTerm2Completed As getVehicleIdsByCarTypeManuIdTerm2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByCarTypeManuIdModelIdCriteria2Completed As getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByCarTypeManuIdModelIdCriteria3Completed As getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleSimplifiedSelection2Completed As getVehicleSimplifiedSelection2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleSimplifiedSelection3Completed As getVehicleSimplifiedSelection3CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleSimplifiedSelection4Completed As getVehicleSimplifiedSelection4CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByKTypeNumberCompleted As getVehicleIdsByKTypeNumberCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByMotorCompleted As getVehicleIdsByMotorCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByMotor2Completed As getVehicleIdsByMotor2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByMarkCompleted As getVehicleIdsByMarkCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByVendorIdCompleted As getVehicleIdsByVendorIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByVendorId2Completed As getVehicleIdsByVendorId2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleIdsByKeyNumberPlates3Completed As getVehicleIdsByKeyNumberPlates3CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleByIdsCompleted As getVehicleByIdsCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleByIdsStringListCompleted As getVehicleByIdsStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleByIds2Completed As getVehicleByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleByIds2StringListCompleted As getVehicleByIds2StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getVehicleByIds2SingleCompleted As getVehicleByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxlesManufacturers2Completed As getAxlesManufacturers2CompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleModelsCompleted As getAxleModelsCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleBrakeSizesCompleted As getAxleBrakeSizesCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleStylesCompleted As getAxleStylesCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleTypesCompleted As getAxleTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleIdByTypeManCriteria2Completed As getAxleIdByTypeManCriteria2CompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleIdByTypeManCriteria3Completed As getAxleIdByTypeManCriteria3CompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleKeyNumbersCompleted As getAxleKeyNumbersCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleIdByKeyNumberCompleted As getAxleIdByKeyNumberCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleByIdsCompleted As getAxleByIdsCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleByIdsStringListCompleted As getAxleByIdsStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleByIds2Completed As getAxleByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleByIds2StringListCompleted As getAxleByIds2StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getAxleByIds2SingleCompleted As getAxleByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorManufacturers2Completed As getMotorManufacturers2CompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorIdsByManuIdCriteriaCompleted As getMotorIdsByManuIdCriteriaCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorIdsByManuIdCriteria2Completed As getMotorIdsByManuIdCriteria2CompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorsByCarTypeManuIdTermCompleted As getMotorsByCarTypeManuIdTermCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorsByCarTypeManuIdTerm2Completed As getMotorsByCarTypeManuIdTerm2CompletedEventHandler
    
    '''<remarks/>
    Public Event getEngineIdsByTecDocEngineNoCompleted As getEngineIdsByTecDocEngineNoCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorByIdsCompleted As getMotorByIdsCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorByIdsStringListCompleted As getMotorByIdsStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorByIds2Completed As getMotorByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorByIds2StringListCompleted As getMotorByIds2StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getMotorByIds2SingleCompleted As getMotorByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getVendorIdsCompleted As getVendorIdsCompletedEventHandler
    
    '''<remarks/>
    Public Event getVendorIds2Completed As getVendorIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getMarkByIdCompleted As getMarkByIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getShortCuts2Completed As getShortCuts2CompletedEventHandler
    
    '''<remarks/>
    Public Event getLinkedShortCutsCompleted As getLinkedShortCutsCompletedEventHandler
    
    '''<remarks/>
    Public Event getChildNodesAllLinkingTarget2Completed As getChildNodesAllLinkingTarget2CompletedEventHandler
    
    '''<remarks/>
    Public Event getLinkedChildNodesAllLinkingTargetCompleted As getLinkedChildNodesAllLinkingTargetCompletedEventHandler
    
    '''<remarks/>
    Public Event getChildNodesAllLinkingTargetShortCut2Completed As getChildNodesAllLinkingTargetShortCut2CompletedEventHandler
    
    '''<remarks/>
    Public Event getLinkedChildNodesAllLinkingTargetShortCutCompleted As getLinkedChildNodesAllLinkingTargetShortCutCompletedEventHandler
    
    '''<remarks/>
    Public Event getChildNodesPatternCompleted As getChildNodesPatternCompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer4Completed As getGenericArticlesByManufacturer4CompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer4StringListCompleted As getGenericArticlesByManufacturer4StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer4SingleCompleted As getGenericArticlesByManufacturer4SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer5Completed As getGenericArticlesByManufacturer5CompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer5SingleCompleted As getGenericArticlesByManufacturer5SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer6Completed As getGenericArticlesByManufacturer6CompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer6StringListCompleted As getGenericArticlesByManufacturer6StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getGenericArticlesByManufacturer6SingleCompleted As getGenericArticlesByManufacturer6SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticlesByIds2Completed As getArticlesByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds2Completed As getArticleIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds2StringListCompleted As getArticleIds2StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds2SingleCompleted As getArticleIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds3Completed As getArticleIds3CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds3StringListCompleted As getArticleIds3StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleIds3SingleCompleted As getArticleIds3SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getAssignedArticlesByIds2Completed As getAssignedArticlesByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getAssignedArticlesByIds2SingleCompleted As getAssignedArticlesByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleDirectSearchAllNumbers2Completed As getArticleDirectSearchAllNumbers2CompletedEventHandler
    
    '''<remarks/>
    Public Event getDirectArticlesByIds2Completed As getDirectArticlesByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getDirectArticlesByIds2StringListCompleted As getDirectArticlesByIds2StringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getDirectArticlesByIds2SingleCompleted As getDirectArticlesByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getRequiredAttributesCompleted As getRequiredAttributesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaAttributesByCriteriaArticlesCompleted As getCriteriaAttributesByCriteriaArticlesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaAttributesByCriteriaArticlesStringListCompleted As getCriteriaAttributesByCriteriaArticlesStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaAttributesByCriteriaArticlesSingleCompleted As getCriteriaAttributesByCriteriaArticlesSingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesCompleted As getCriteriaFilterArticlesByValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesStringListCompleted As getCriteriaFilterArticlesByValuesStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesSingleCompleted As getCriteriaFilterArticlesByValuesSingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesNumericCompleted As getCriteriaFilterArticlesByValuesNumericCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesNumericStringListCompleted As getCriteriaFilterArticlesByValuesNumericStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesNumericSingleCompleted As getCriteriaFilterArticlesByValuesNumericSingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesIntervalCompleted As getCriteriaFilterArticlesByValuesIntervalCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesIntervalStringListCompleted As getCriteriaFilterArticlesByValuesIntervalStringListCompletedEventHandler
    
    '''<remarks/>
    Public Event getCriteriaFilterArticlesByValuesIntervalSingleCompleted As getCriteriaFilterArticlesByValuesIntervalSingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleDocumentsCompleted As getArticleDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event getThumbnailByArticleIdCompleted As getThumbnailByArticleIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getCsgDocumentDataByArticleId2Completed As getCsgDocumentDataByArticleId2CompletedEventHandler
    
    '''<remarks/>
    Public Event getCsgDocumentsByArticleIdCompleted As getCsgDocumentsByArticleIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getCoordinatesByArticleDocumentCompleted As getCoordinatesByArticleDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleDocumentsByDocIdCompleted As getArticleDocumentsByDocIdCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleHasAccessoryListCompleted As getArticleHasAccessoryListCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleAccessoryList4Completed As getArticleAccessoryList4CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticlePartList2Completed As getArticlePartList2CompletedEventHandler
    
End Class

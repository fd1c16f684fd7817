Option Strict Off
Option Explicit On
Imports Infragistics.Win.UltraWinTree


''' <summary>
''' Holds the program's fixed text. Const members are compile-time values copied into every place
''' that uses them. The Shared fields are computed from the executable's folder when the type is
''' first used. The four FTP fields are per instance. Because this is a Class and not a Module,
''' members are reached as modConstants.Name unless the class is imported.
''' </summary>
Public Class modConstants
    ''' <summary>
    ''' Shared and writable, so one value is seen across the whole process. It starts as an empty
    ''' string, not Nothing.
    ''' </summary>
    Public Shared fileProtocol As String = String.Empty
    ''' <summary>
    ''' Differs from gstrWindowText only by the space; the two are separate values.
    ''' </summary>
    Public Const gstrMainWindowText As String = "ACE TariffGUI"
    ''' <summary>
    ''' Being exact text, a caption compared with this value under Binary comparison must match
    ''' letter for letter. A caption with more text appended, such as a document name after the
    ''' title, needs a prefix test like StartsWith rather than =.
    ''' </summary>
    Public Const gstrWindowText As String = "ACETariffGUI"
    ''' <summary>
    ''' Five pipe characters. Any value that itself contains this run cannot be told apart from the
    ''' separator once values are joined with it.
    ''' </summary>
    Public Const gstr_Generic_Node_Separator As String = "|||||"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_Data, gstrXML_ServiceConfiguration_Data and the Data
    ''' folder written out in the directory paths near the end of this class. Each is its own
    ''' constant, so changing this one moves none of the others.
    ''' </summary>
    Public Const gstrXML_Generic_Data As String = "Data"
    ''' <summary>
    ''' A complete sentence ending in a period, so any text appended to it needs its own leading
    ''' space to read correctly.
    ''' </summary>
    Public Const gstrMessageBox_Generic_VerifySuccessful As String = "Verify is successful."
    ''' <summary>
    ''' Same text as gstrMessageBox_ServiceConfiguration_Information,
    ''' gstrMessageBox_TariffData_Information, gstrMessageBox_TariffConfiguration_Information and
    ''' the Begin, Continue, End and Rate Information constants. They are separate values, so
    ''' retitling one leaves the rest unchanged.
    ''' </summary>
    Public Const gstrMessageBox_Generic_Information As String = "Information"
    ''' <summary>
    ''' "C:" without a backslash names the current directory on drive C, not its root. "C:" &amp;
    ''' gstr_Backslash &amp; gstr_RatingProServer_ini gives "C:\RatingProServer.ini", while "C:"
    ''' &amp; "RatingProServer.ini" would be drive-relative.
    ''' </summary>
    Public Const gstr_CDrive As String = "C:"
    ''' <summary>
    ''' Visual Basic string literals have no escape sequences, so this literal is a single backslash
    ''' character. On Windows it is the same text as System.IO.Path.DirectorySeparatorChar.
    ''' </summary>
    Public Const gstr_Backslash As String = "\"
    ''' <summary>
    ''' A bare file name with no folder part. Passed alone to a file API, it resolves against the
    ''' process's current directory, which need not be the executable's folder held in
    ''' gstr_Generic_ApplicationDirectory.
    ''' </summary>
    Public Const gstr_RatingProServer_ini As String = "RatingProServer.ini"
    ''' <summary>
    ''' Contains a space, so if it is ever placed in a file path or on a command line, it needs
    ''' quoting to stay one argument.
    ''' </summary>
    Public Const gstr_FTPFile As String = "FTP File"
    ''' <summary>
    ''' One of three name-rule messages, with gstrMessageBox_Generic_PropertiesExceedTextLength and
    ''' gstrMessageBox_Generic_PropertiesTextBlankSpaces. The text only states the rule and carries
    ''' no list of which characters count as special.
    ''' </summary>
    Public Const gstrMessageBox_Generic_PropertiesTextSpecialChars As String = "The name should not allow special characters."
    ''' <summary>
    ''' Pairs with gstrSFTPDirectoryErrorMsg2. This text covers a server path that has no directory
    ''' for the chosen version; the next one covers a source path that is missing on the server.
    ''' </summary>
    Public Const gstrSFTPDirectoryErrorMsg1 As String = "No directory exists in the server path for the selected version."
    ''' <summary>
    ''' Ends with a period and names no path, so a caller that wants the path in the message has to
    ''' append it after a separator of its own.
    ''' </summary>
    Public Const gstrSFTPDirectoryErrorMsg2 As String = "The given source path does not exist in the server."

#Region "Menu File"
    ''' <summary>
    ''' The captions in this region carry no access-key ampersand, unlike gstrTopMenuCopy and its
    ''' neighbours. Plain text such as "File" therefore defines no Alt-key shortcut by itself.
    ''' </summary>
    Public Const gstrMenuFile As String = "File"
    Public Const gstrMenuNew As String = "New"
    ''' <summary>
    ''' These three New items are written without spaces. The View items
    ''' gstrMenuServiceConfiguration, gstrMenuTariffData and gstrMenuTariffConfiguration name the
    ''' same three documents with spaces, so the two sets never compare equal.
    ''' </summary>
    Public Const gstrMenuNewServiceConfiguration As String = "NewServiceConfiguration"
    Public Const gstrMenuNewTariffData As String = "NewTariffData"
    Public Const gstrMenuNewTariffConfiguration As String = "NewTariffConfiguration"
    ''' <summary>
    ''' The status texts gstrFileMenuOpenStatusBarMsg, gstrFileMenuOpenLocalStatusBarMsg and
    ''' gstrFileMenuOpenServerStatusBarMsg go with this value and with the Local and Server values
    ''' just below.
    ''' </summary>
    Public Const gstrMenuOpen As String = "Open"
    Public Const gstrMenuOpenLocal As String = "Local"
    Public Const gstrMenuOpenServer As String = "Server"
    Public Const gstrMenuSave As String = "Save"
    ''' <summary>
    ''' Contains a space, so it does not equal "SaveAs". gstrFileMenuSaveAsStatusBarMsg holds its
    ''' status text.
    ''' </summary>
    Public Const gstrMenuSaveAs As String = "Save As"
    Public Const gstrMenuClose As String = "Close"
    ''' <summary>
    ''' Same word as the "Properties" suffix of the many window titles below, but as a whole string
    ''' it equals none of them.
    ''' </summary>
    Public Const gstrMenuProperties As String = "Properties"
    ''' <summary>
    ''' gstrFileMenuExitStatusBarMsg holds the matching status text.
    ''' </summary>
    Public Const gstrMenuExit As String = "Exit"

#End Region

#Region "Menu Edit"
    Public Const gstrMenuEdit As String = "Edit"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_Delete, gstr_TariffData_Delete and
    ''' gstr_TariffConfiguration_Delete, so any of the four compares equal to the others.
    ''' </summary>
    Public Const gstrMenuDelete As String = "Delete"
    ''' <summary>
    ''' Plain "Copy" equals gstr_TariffData_Copy, gstr_RuleConfiguration_Copy and
    ''' gstr_ServiceConfiguration_Copy. It does not equal gstrTopMenuCopy, whose ampersand is part
    ''' of the string.
    ''' </summary>
    Public Const gstrMenuCopy As String = "Copy"
    ''' <summary>
    ''' Equal to the section Paste constants and different from gstrTopMenuPaste, which carries an
    ''' ampersand.
    ''' </summary>
    Public Const gstrMenuPaste As String = "Paste"

    ''' <summary>
    ''' Two words with a space. "Copy All" does not equal gstrMenuCopy, but it starts with it, so a
    ''' StartsWith("Copy") test would match both.
    ''' </summary>
    Public Const gstrMenuCopyAll As String = "Copy All"
#End Region

#Region "Menu Help"
    Public Const gstrMenuHelp As String = "Help"
    ''' <summary>
    ''' gstrHelpGuideStatusBarMsg holds the status text for this item.
    ''' </summary>
    Public Const gstrMenuGuide As String = "Guide"
    ''' <summary>
    ''' Declared in the Help region, while its status text gstrToolsMenuFindStatusBarMsg is grouped
    ''' and named with the Tools texts.
    ''' </summary>
    Public Const gstrMenuFind As String = "Find"
    Public Const gstrMenuSearch As String = "Search"
    Public Const gstrMenuIndex As String = "Index"
#End Region

#Region "Menu View"
    ''' <summary>
    ''' gstrViewMenuStatusBarMsg holds the matching status text.
    ''' </summary>
    Public Const gstrMenuView As String = "View"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_ServiceConfiguration, so a test against either gives
    ''' the same result.
    ''' </summary>
    Public Const gstrMenuServiceConfiguration As String = "Service Configuration"
    ''' <summary>
    ''' Same text as gstr_TariffData_TariffData and
    ''' gstr_TariffConfiguration_VERSIONTariffDataDefault.
    ''' </summary>
    Public Const gstrMenuTariffData As String = "Tariff Data"
    ''' <summary>
    ''' gstr_TariffConfiguration_TariffConfiguration ends with a period ("Tariff Configuration."),
    ''' so it does not equal this value even though the words match.
    ''' </summary>
    Public Const gstrMenuTariffConfiguration As String = "Tariff Configuration"
#End Region

#Region "Menu Tools"
    Public Const gstrMenuTools As String = "Tools"
    ''' <summary>
    ''' gstrToolsVerifyStatusBarMsg holds the status text for this item, and
    ''' gstrMessageBox_Generic_VerifySuccessful holds the success text.
    ''' </summary>
    Public Const gstrMenuVerify As String = "Verify"
    ''' <summary>
    ''' Contains a slash. Placed in a file path, the slash would act as a folder separator, so this
    ''' text suits display and not use as a file or folder name.
    ''' </summary>
    Public Const gstrMenuFTP As String = "FTP/SFTP"
    Public Const gstrMenuRating As String = "Rating"
    ''' <summary>
    ''' One word with no space, unlike the other Tools captions. gstrToolsMenuVersionInfoMsg is its
    ''' status text.
    ''' </summary>
    Public Const gstrMenuVersionInfo As String = "VersionInfo"
    ''' <summary>
    ''' gstrToolsMenuOptionsStatusBarMsg holds the status text, and gstrAppSettingsSaved holds the
    ''' confirmation for changed settings.
    ''' </summary>
    Public Const gstrMenuOptions As String = "Options"
#End Region

#Region "Menu About"
    ''' <summary>
    ''' gstrHelpAboutTariffGUIStatusBarMsg holds the matching status text.
    ''' </summary>
    Public Const gstrMenuAboutTariffGUI As String = "About TariffGUI"
#End Region

#Region "Service Configuration"

    ''' <summary>
    ''' Text made of five zero digits, not a number. As a String it keeps its leading zeros, while
    ''' CInt on it gives 0.
    ''' </summary>
    Public Const gstrNodeSeries As String = "00000"
    ''' <summary>
    ''' The prefix marks the file (SC_, TD_, TC_), but code lengths vary: TD_ROW has six characters
    ''' and TD_ALLOW eight. Compare codes whole, not by a fixed-width slice.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_CodeService As String = "SC_SVCE"
    ''' <summary>
    ''' Each code in this run is "SC_" plus four letters, seven characters in all. TC_ reuses four
    ''' of the tails (TC_SVCE, TC_STPE, TC_CCSE, TC_DATA), so comparing only the part after the
    ''' underscore would confuse the two files.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_CodeServiceType As String = "SC_STPE"
    Public Const gstr_ServiceConfiguration_CodeElement As String = "SC_ELEM"
    Public Const gstr_ServiceConfiguration_CodeChargeCase As String = "SC_CCSE"
    Public Const gstr_ServiceConfiguration_CodeData As String = "SC_DATA"
    ''' <summary>
    ''' Shares the RULE tail with gstr_TariffData_CodeRule (TD_RULE); only the prefix tells the two
    ''' apart.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_CodeRule As String = "SC_RULE"
    Public Const gstr_ServiceConfiguration_CodeCondition As String = "SC_COND"
    ''' <summary>
    ''' Shares the ACTN tail with gstr_TariffData_CodeAction (TD_ACTN); only the prefix tells the
    ''' two apart.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_CodeAction As String = "SC_ACTN"
    ''' <summary>
    ''' Contains spaces, so it cannot be used as an XML element or attribute name as written.
    ''' gstrRuleConfigurationSGSN and gstrRuleConfigurationIPADDR hold related upper-case tokens,
    ''' SGSN and IP_ADDR, which do not equal this text.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_GPRSSerivceTypeMSCElement As String = "SGSN IP Address"
    ''' <summary>
    ''' Upper case, so under Binary comparison a test against "msc" or "Msc" is False.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_MSCSerivceType As String = "MSC"
    ''' <summary>
    ''' Upper-case DATA also equals gstrXML_TariffConfiguration_Data. It does not equal the
    ''' mixed-case "Data" held by gstr_ServiceConfiguration_Data and
    ''' gstrXML_ServiceConfiguration_Data.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_GPRSSerivce As String = "DATA"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_GPRSSerivce. A value equal to one equals the other,
    ''' so this text alone cannot tell a service from a service type.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_GPRSSerivceType As String = "DATA"
    ''' <summary>
    ''' VOICE and DATA are the two service names held in this block, and both are upper case.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_VOICESerivce As String = "VOICE"
    ''' <summary>
    ''' Same text as gstrMenuServiceConfiguration, so a test against either gives the same result.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceConfiguration As String = "Service Configuration"
    ''' <summary>
    ''' "Service List" is also the text of gstr_TariffData_ServiceList and
    ''' gstr_TariffConfiguration_ServiceList, so this string alone does not say which of the three
    ''' trees a node belongs to.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceList As String = "Service List"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_ServiceNodeTextDefault and
    ''' gstrXML_ServiceConfiguration_Service. One names a label and the other an XML element, yet
    ''' they compare equal.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Service As String = "Service"
    Public Const gstr_ServiceConfiguration_ServiceTypeList As String = "Service Type List"
    ''' <summary>
    ''' Equals gstr_ServiceConfiguration_ServiceTypeNodeTextDefault and
    ''' gstr_TariffConfiguration_ServiceType. The XML name is "ServiceType", without the space.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceType As String = "Service Type"
    Public Const gstr_ServiceConfiguration_ElementList As String = "Element List"
    ''' <summary>
    ''' "Element" is also the text of gstr_ServiceConfiguration_ElementNodeTextDefault and
    ''' gstrXML_ServiceConfiguration_Element.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Element As String = "Element"
    ''' <summary>
    ''' The label reads "Charge Case Attributes", gstr_TariffConfiguration_ChargeCase reads "Charge
    ''' Case", and the XML name is "ChargeCase". No two of the three are equal.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ChargeCase As String = "Charge Case Attributes"
    ''' <summary>
    ''' Same text as gstrXML_Generic_Data and gstr_ServiceConfiguration_DataNodeTextDefault.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Data As String = "Data"
    ''' <summary>
    ''' Same text as gstr_TariffData_RuleList and gstr_TariffConfiguration_RuleList, so the label
    ''' alone does not identify the tree.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_RuleList As String = "Rule List"
    Public Const gstr_ServiceConfiguration_RuleTemplateList As String = "Rule Template List"
    ''' <summary>
    ''' Same text as gstr_TariffData_Rule and gstr_ServiceConfiguration_RuleNodeTextDefault.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Rule As String = "Rule"
    Public Const gstr_ServiceConfiguration_RuleTemplate As String = "Rule Template"
    Public Const gstr_ServiceConfiguration_ConditionList As String = "Condition List"
    ''' <summary>
    ''' gstrErrorMessageProperties23 asks for Rule properties before Condition properties, in the
    ''' parent-to-child order these labels name.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Condition As String = "Condition"
    Public Const gstr_ServiceConfiguration_Action As String = "Action"
    ''' <summary>
    ''' Same text as gstr_TariffData_ContextMenu and gstr_TariffConfiguration_ContextMenu.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ContextMenu As String = "Context Menu"
    ''' <summary>
    ''' Each New text here puts "New " in front of one node kind. There is no New text for Charge
    ''' Case or Action, and the delete messages below refuse deletion of those same two kinds.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_NewService As String = "New Service"
    Public Const gstr_ServiceConfiguration_NewServiceType As String = "New Service Type"
    Public Const gstr_ServiceConfiguration_NewElement As String = "New Element"
    Public Const gstr_ServiceConfiguration_NewData As String = "New Data"
    Public Const gstr_ServiceConfiguration_NewRule As String = "New Rule"
    Public Const gstr_ServiceConfiguration_NewRuleTemplate As String = "New Rule Template"
    Public Const gstr_ServiceConfiguration_NewCondition As String = "New Condition"
    ''' <summary>
    ''' Each Properties title is a node label followed by " Properties". This one and
    ''' gstr_ServiceConfiguration_PropertiesRule follow the plain labels, while some messages below
    ''' use the Rule Template wording.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_PropertiesService As String = "Service Properties"
    Public Const gstr_ServiceConfiguration_PropertiesServiceType As String = "Service Type Properties"
    Public Const gstr_ServiceConfiguration_PropertiesElement As String = "Element Properties"
    Public Const gstr_ServiceConfiguration_PropertiesChargeCase As String = "Charge Case Properties"
    Public Const gstr_ServiceConfiguration_PropertiesData As String = "Data Properties"
    Public Const gstr_ServiceConfiguration_PropertiesRule As String = "Rule Properties"
    Public Const gstr_ServiceConfiguration_PropertiesRuleTemplate As String = "Rule Template Properties"
    Public Const gstr_ServiceConfiguration_PropertiesCondition As String = "Condition Properties"
    ''' <summary>
    ''' Same text as gstr_TariffData_PropertiesAction.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_PropertiesAction As String = "Action Properties"
    Public Const gstr_ServiceConfiguration_Delete As String = "Delete"
    ''' <summary>
    ''' "Expand All" and "Collapse All" appear again, with the same text, in the Tariff Data and
    ''' Tariff Configuration sections.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ExpandAll As String = "Expand All"
    Public Const gstr_ServiceConfiguration_CollapseAll As String = "Collapse All"
    ''' <summary>
    ''' Upper case, the same style as gstr_ServiceConfiguration_TypeNumeric.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_TypeString As String = "STRING"
    ''' <summary>
    ''' Differs from gstr_ServiceConfiguration_TypeString only in case. Under Option Compare Binary,
    ''' the default, "STRING" = "String" is False, so the two are not interchangeable.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_TypeRegularString As String = "String"
    ''' <summary>
    ''' A string, not a Boolean. CStr(True) and True.ToString() both give "True", so this equals the
    ''' text form of a Boolean; lower-case "true" does not match it.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_TypeReturn As String = "True"
    ''' <summary>
    ''' gstrMessageBox_TariffData_RuleDataActionString and
    ''' gstrMessageBox_TariffData_RuleDataActionNumeric prompt for the two kinds of value named by
    ''' this constant and gstr_ServiceConfiguration_TypeString.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_TypeNumeric As String = "NUMERIC"
    ''' <summary>
    ''' The rule types are upper case, so under Binary comparison a lower-case "request" does not
    ''' equal this value.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_REQRuleType As String = "REQUEST"
    Public Const gstr_ServiceConfiguration_SESSRuleType As String = "SESSION"
    ''' <summary>
    ''' Not the same text as gstrXML_RESPONSE, which holds RSP.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_RESRuleType As String = "RESPONSE"
    ''' <summary>
    ''' "BUNDLE" is also the value of gstr_ServiceConfiguration_BUNDLEActionType, so a rule type and
    ''' an action type can hold the same text.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_BUNDLERuleType As String = "BUNDLE"
    ''' <summary>
    ''' Action types are upper case like the rule types. BUNDLE appears in both sets.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_BARActionType As String = "BAR"
    Public Const gstr_ServiceConfiguration_REJECTActionType As String = "REJECT"
    Public Const gstr_ServiceConfiguration_INSERTActionType As String = "INSERT"
    Public Const gstr_ServiceConfiguration_REPLACEActionType As String = "REPLACE"
    Public Const gstr_ServiceConfiguration_TAXActionType As String = "TAX"
    Public Const gstr_ServiceConfiguration_DISCOUNTActionType As String = "DISCOUNT"
    Public Const gstr_ServiceConfiguration_BUNDLEActionType As String = "BUNDLE"
    Public Const gstr_ServiceConfiguration_POINTSActionType As String = "POINTS"
    ''' <summary>
    ''' A four-letter word, not Nothing. A data group of NONE is a real value and passes any test
    ''' for Nothing.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_NoneDataGroup As String = "NONE"
    ''' <summary>
    ''' Upper-case CHARGE. gstrRuleConfigurationParameterChrage and
    ''' gstrXML_TariffData_UnitBandCharge hold "Charge", and the two spellings are not equal.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_ChargeParam As String = "CHARGE"
    ''' <summary>
    ''' Upper-case VOLUME. gstrXML_API_RATE_VOLUMEUSED and gstrFrmRatingVolume hold "Volume", which
    ''' does not equal it.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_VolumeParam As String = "VOLUME"
    Public Const gstr_ServiceConfiguration_Action_DataGroup As String = "VALIDATION"
    ''' <summary>
    ''' Same text as gstrXML_ServiceConfiguration_ElementReturn and
    ''' gstrXML_ServiceConfiguration_DataReturn.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_Param As String = "Return"
    Public Const gstr_ServiceConfiguration_Action_RESPCODEDataGroup As String = "RESP_CODE"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_ConditionParamRespCode. The group just above is
    ''' RESP_CODE, upper case with an underscore, so the group name and the param name never compare
    ''' equal.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_RESPCODEParam As String = "RespCode"
    Public Const gstr_ServiceConfiguration_ActionDataGroup As String = "REQ_ADDITIONAL"
    ''' <summary>
    ''' Same value as gstr_ServiceConfiguration_ActionDataGroup. RESP_CODE is likewise held by both
    ''' gstr_ServiceConfiguration_Action_RESPCODEDataGroup and
    ''' gstr_ServiceConfiguration_ConditionDataGroupRESPCODE.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ConditionDataGroupREQADDITIONAL As String = "REQ_ADDITIONAL"
    ''' <summary>
    ''' Shares the _ADDITIONAL tail with REQ_ADDITIONAL. gstrXML_BEGIN_RESPONSE_ADDITIONAL holds
    ''' plain ADDITIONAL, which equals neither.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ActionDataGroupRESPADDITIONAL As String = "RESP_ADDITIONAL"
    ''' <summary>
    ''' The condition groups use REQ_, SESS_ and RESP_ prefixes, so a test on the prefix alone puts
    ''' REQ_HEADER, REQ_ADDITIONAL and REQ_PARAMETERS together.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ConditionDataGroupREQHEADER As String = "REQ_HEADER"
    Public Const gstr_ServiceConfiguration_ConditionDataGroupSESSDATA As String = "SESS_DATA"
    Public Const gstr_ServiceConfiguration_ConditionDataGroupRESPMAINACCOUNT As String = "RESP_MAINACCOUNT"
    Public Const gstr_ServiceConfiguration_ConditionDataGroupRESPCODE As String = "RESP_CODE"
    ''' <summary>
    ''' Mixed case like gstr_ServiceConfiguration_ConditionParamRespCode, unlike the upper-case
    ''' group names around it.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ConditionParamErrorCode As String = "ErrorCode"
    Public Const gstr_ServiceConfiguration_ConditionParamRespCode As String = "RespCode"
    ''' <summary>
    ''' Ends in PARAMETERS, the same word as gstrXML_API_PARAMETERS, but with the REQ_ prefix the
    ''' two are different values.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ConditionDataGroupREQPARAMS As String = "REQ_PARAMETERS"
    ''' <summary>
    ''' The words after SESS_ run together with no underscore between them, so splitting on "_"
    ''' gives only SESS and CHARGECASEDATA.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ConditionDataGroupSESSCHARGECASEDATA As String = "SESS_CHARGECASEDATA"

    ''' <summary>
    ''' MAXSESSION has no counterpart among the rule-type or action-type values listed above.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_MAXSESSIONRuleActionType As String = "MAXSESSION"
    ''' <summary>
    ''' ALLOW matches the tail of the Tariff Data code TD_ALLOW, but not the whole code.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Action_ParamAllow As String = "ALLOW"

    ''' <summary>
    ''' The component names share the SC_ prefix with the codes above but are longer, so a test on
    ''' the first three characters cannot tell a component name from a code.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceComponent As String = "SC_ServiceComponent"
    Public Const gstr_ServiceConfiguration_ServiceTypeComponent As String = "SC_ServiceTypeComponent"
    Public Const gstr_ServiceConfiguration_ElementComponent As String = "SC_ElementComponent"
    Public Const gstr_ServiceConfiguration_ChargeCaseComponent As String = "SC_ChargeCaseComponent"
    Public Const gstr_ServiceConfiguration_DataComponent As String = "SC_DataComponent"
    Public Const gstr_ServiceConfiguration_RuleComponent As String = "SC_RuleComponent"
    Public Const gstr_ServiceConfiguration_ConditionComponent As String = "SC_ConditionComponent"
    ''' <summary>
    ''' The Tariff Data and Tariff Configuration component names follow the same prefix-plus-kind
    ''' pattern, with TD_ and TC_.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ActionComponent As String = "SC_ActionComponent"

    '##############
    '#### IMAGES FOR TREE NODES    ####
    '##############
    Public Const gint_ServiceConfiguration_ImageServiceList As Integer = 15
    ''' <summary>
    ''' These numbers are positions in the tree's image list, so inserting or removing an image
    ''' before a position shifts every constant after it. The same position is reused across
    ''' sections for the same kind of node: 6 for Service, 15 for Service List, 11 for Rule, 13 for
    ''' Action. No constant here uses 0–5, 17, 18, 38 or 39.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageService As Integer = 6
    ''' <summary>
    ''' Positions count from 0, and the largest position in this class is 43, so the image list
    ''' needs at least 44 images for every constant to be in range. Position 34 is shared with
    ''' gint_TariffConfiguration_ImageServiceTypeList.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageServiceTypeList As Integer = 34
    Public Const gint_ServiceConfiguration_ImageServiceType As Integer = 7
    ''' <summary>
    ''' Position 33 is used only here among the image constants.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageElementList As Integer = 33
    ''' <summary>
    ''' Position 8 is used only here among the image constants.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageElement As Integer = 8
    ''' <summary>
    ''' Position 9 is shared with gint_TariffConfiguration_ImageChargeCase.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageChargeCase As Integer = 9
    ''' <summary>
    ''' Position 10 is shared with gint_TariffConfiguration_ImageData.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageData As Integer = 10
    Public Const gint_ServiceConfiguration_ImageRuleList As Integer = 16
    Public Const gint_ServiceConfiguration_ImageRule As Integer = 11
    ''' <summary>
    ''' Position 32 is used only here, for Condition List.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageConditionList As Integer = 32
    ''' <summary>
    ''' Position 12 is used only here among the image constants.
    ''' </summary>
    Public Const gint_ServiceConfiguration_ImageCondition As Integer = 12
    Public Const gint_ServiceConfiguration_ImageAction As Integer = 13

    '##############################################
    '#MESSAGEBOX ERRORS INSERT/NEW NODE ERRORS (known as error1)
    '##############################################

    Public Const gstrMessageBox_ServiceConfiguration_Service_ServiceList As String = "Service should be a child of Service List only."
    ''' <summary>
    ''' Together these messages name the one parent each node kind may have: Service under Service
    ''' List, Service Type under Service Type List, Element under Element List, Charge Case under
    ''' Service Type, Data under Charge Case, Rule under Rule List, and Condition under Condition
    ''' List.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ServiceType_ServiceTypeList As String = "Service Type should be a child of Service Type List only."
    ''' <summary>
    ''' Same wording pattern as its neighbours: "&lt;kind&gt; should be a child of &lt;parent&gt;
    ''' only." Only the two names change.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_Element_ElementList As String = "Element should be a child of Element List only."
    ''' <summary>
    ''' The Tariff Configuration message
    ''' gstrMessageBox_TariffConfiguration_ChargeCase_ChargeCaseList names Charge Case List as the
    ''' parent instead, so the two sections give different rules for the same kind.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ChargeCase_ServiceType As String = "Charge Case should be a child of Service Type only."
    ''' <summary>
    ''' Same text as gstrMessageBox_TariffConfiguration_Data_ChargeCase.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_Data_ChargeCase As String = "Data should be a child of Charge Case only."
    ''' <summary>
    ''' Same text as gstrMessageBox_TariffData_Rule_RuleList. The Service message above likewise
    ''' equals gstrMessageBox_TariffConfiguration_Service_ServiceList, and each section keeps its
    ''' own constant.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_Rule_RuleList As String = "Rule should be a child of Rule List only."
    Public Const gstrMessageBox_ServiceConfiguration_Condition_ConditionList As String = "Condition should be a child of Condition List only."

    '##############################################
    '#MESSAGEBOX ERRORS DELETE NODE ERRORS (known as error2)
    '##############################################

    Public Const gstrMessageBox_ServiceConfiguration_ServiceConfigurationDelete As String = "You cannot delete the Service Configuration."
    ''' <summary>
    ''' The "You cannot delete the ..." messages in this block name the root, Service List, Service
    ''' Type List, Element List, Charge Case, the rule list, Condition List and Action.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ServiceListDelete As String = "You cannot delete the Service List."
    Public Const gstrMessageBox_ServiceConfiguration_ServiceTypeListDelete As String = "You cannot delete the Service Type List."
    Public Const gstrMessageBox_ServiceConfiguration_ElementListDelete As String = "You cannot delete the Element List."
    Public Const gstrMessageBox_ServiceConfiguration_ChargeCaseDelete As String = "You cannot delete the Charge Case."
    ''' <summary>
    ''' Reads "Rule Template List", the text of gstr_ServiceConfiguration_RuleTemplateList, not
    ''' "Rule List".
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_RuleListDelete As String = "You cannot delete the Rule Template List."
    Public Const gstrMessageBox_ServiceConfiguration_ConditionListDelete As String = "You cannot delete the Condition List."
    ''' <summary>
    ''' Action has no New text in this section, and this message refuses its deletion.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ActionDelete As String = "You cannot delete the Action."
    ''' <summary>
    ''' Same text as gstrMessageBox_Generic_Information.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_Information As String = "Information"

    '##############################################
    '#MESSAGEBOX ERRORS MISSING PROPERTIES (known as error3)
    '##############################################

    Public Const gstrMessageBox_ServiceConfiguration_MissingServiceProperties As String = "Please enter the Service Properties."
    ''' <summary>
    ''' Each message here is "Please enter the " &amp; a Properties title &amp; ".". For example,
    ''' gstr_ServiceConfiguration_PropertiesServiceType gives "Please enter the Service Type
    ''' Properties.".
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_MissingServiceTypeProperties As String = "Please enter the Service Type Properties."
    Public Const gstrMessageBox_ServiceConfiguration_MissingElementProperties As String = "Please enter the Element Properties."
    Public Const gstrMessageBox_ServiceConfiguration_MissingChargeCaseProperties As String = "Please enter the Charge Case Properties."
    Public Const gstrMessageBox_ServiceConfiguration_MissingDataProperties As String = "Please enter the Data Properties."
    ''' <summary>
    ''' This message breaks the pattern: it names "Rule Template Properties", not
    ''' gstr_ServiceConfiguration_PropertiesRule ("Rule Properties").
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_MissingRuleProperties As String = "Please enter the Rule Template Properties."
    Public Const gstrMessageBox_ServiceConfiguration_MissingConditionProperties As String = "Please enter the Condition Properties."
    ''' <summary>
    ''' Follows the pattern with gstr_ServiceConfiguration_PropertiesAction: "Please enter the
    ''' Action Properties.".
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_MissingActionProperties As String = "Please enter the Action Properties."

    '##############################################
    '#XML FILE GUI OPERATION Service Configuration
    '##############################################

    Public Const gstrXML_ServiceConfiguration_DefaultExt As String = "xml"
    ''' <summary>
    ''' The filter alternates display text and pattern, separated by "|". Another file type needs
    ''' another pair, e.g. "...|All files (*.*)|*.*".
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_Filter As String = "XML files (*.xml)|*.xml"
    ''' <summary>
    ''' FileDialog.FilterIndex is one-based, so 1 picks the first pair in the filter string, here
    ''' the only one.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_FilterIndex As Integer = 1
    ''' <summary>
    ''' True makes the save dialog ask before replacing an existing file.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_OverwritePrompt As Boolean = True
    Public Const gstrXML_ServiceConfiguration_TitleSaveServiceConfigurationXML As String = "Save the Service Configuration xml"
    ''' <summary>
    ''' Four periods. Joined after gstrXML_ServiceConfiguration_TitleOpen it gives "Open the Service
    ''' Configuration xml....".
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_TitleExtn As String = "...."
    Public Const gstrXML_ServiceConfiguration_TitleOpen As String = "Open the Service Configuration xml"
    ''' <summary>
    ''' Unlike the titles above it, this names no document kind.
    ''' </summary>
    Public Const gstr_OpenDirectory As String = "Open Directory"


    '##############Opening data from the Xml document ####################
    Public Const gstrXML_ServiceConfiguration_ServiceConfiguration As String = "ServiceConfiguration"
    ''' <summary>
    ''' With the root name gstrXML_ServiceConfiguration_ServiceConfiguration this forms
    ''' gstrServiceListXpathQuery. The four absolute XPath strings near the end of this class all
    ''' begin with "/ServiceConfiguration", so renaming the root element means rewriting all of
    ''' them.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ServiceList As String = "ServiceList"
    Public Const gstrXML_ServiceConfiguration_Service As String = "Service"
    ''' <summary>
    ''' Name, Desc and Type recur for many elements, so a lookup by one of these names also needs
    ''' the element it belongs to.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ServiceName As String = "Name"
    ''' <summary>
    ''' "Desc" is the short name used for Rule, Data, Time Band, Unit Band, Tariff, Bundle and
    ''' Tariff Plan. Only VERSION uses the full word "Description".
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ServiceDesc As String = "Desc"
    ''' <summary>
    ''' gstrServiceTypeXpathQuery stops at the root and does not include this step.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ServiceTypeList As String = "ServiceTypeList"
    Public Const gstrXML_ServiceConfiguration_ServiceType As String = "ServiceType"
    Public Const gstrXML_ServiceConfiguration_ServiceTypeName As String = "Name"
    ''' <summary>
    ''' Also the last step of gstrElementListXpathTagQuery.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementList As String = "ElementList"
    Public Const gstrXML_ServiceConfiguration_Element As String = "Element"
    Public Const gstrXML_ServiceConfiguration_ElementName As String = "Name"
    ''' <summary>
    ''' "Type" recurs for Data, Rule, Condition, Action, Time Band, Unit Band, Bundle and Tariff
    ''' Plan.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementType As String = "Type"
    ''' <summary>
    ''' XML names are matched exactly, so this spelling is part of the file format as written and
    ''' read.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementMatchCreterion As String = "MatchCreterion"
    ''' <summary>
    ''' Its two values are gstr_ServiceConfiguration_ElementDataStructTrie and
    ''' gstr_ServiceConfiguration_ElementDataStructMap, both mixed case.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementDataStruct As String = "DataStruct"
    ''' <summary>
    ''' Takes the True/False strings below. Boolean.Parse reads them, while the Yes/No values used
    ''' by Return do not parse as Boolean.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementMandatory As String = "Mandatory"
    ''' <summary>
    ''' Element Return takes Yes or No (gstr_ServiceConfiguration_ElementReturnYes and
    ''' gstr_ServiceConfiguration_ElementReturnNo).
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ElementReturn As String = "Return"
    ''' <summary>
    ''' Also the last step of gstrXpathTagQuery, which selects each ChargeCase child of the root.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ChargeCase As String = "ChargeCase"
    ''' <summary>
    ''' Mixed-case Data, unlike the upper-case DATA of gstrXML_TariffConfiguration_Data.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_Data As String = "Data"
    Public Const gstrXML_ServiceConfiguration_DataName As String = "Name"
    Public Const gstrXML_ServiceConfiguration_DataType As String = "Type"
    ''' <summary>
    ''' Identifier takes True/False, like Element Mandatory.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_DataIdentifier As String = "Identifier"
    Public Const gstrXML_ServiceConfiguration_DataReturn As String = "Return"
    ''' <summary>
    ''' The constant is named Description, but the element is "Desc", the same text as
    ''' gstrXML_ServiceConfiguration_ServiceDesc.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_DataDescription As String = "Desc"
    Public Const gstrXML_ServiceConfiguration_RuleList As String = "RuleList"
    Public Const gstrXML_ServiceConfiguration_Rule As String = "Rule"
    Public Const gstrXML_ServiceConfiguration_RuleName As String = "Name"
    Public Const gstrXML_ServiceConfiguration_RuleDesc As String = "Desc"
    ''' <summary>
    ''' "ActionType" and "Type" are separate names within a rule. Neither equals the other, and a
    ''' lookup by one will not find the other.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_RuleActionType As String = "ActionType"
    Public Const gstrXML_ServiceConfiguration_RuleType As String = "Type"
    ''' <summary>
    ''' Priority also appears in Tariff Data, for bundles and tariff plans
    ''' (gstrXML_TariffData_BundlePriority, gstrXML_TariffData_TariffPlanPriority).
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_RulePriority As String = "Priority"
    ''' <summary>
    ''' Rule Mandatory takes Yes/No (gstr_ServiceConfiguration_RuleMandatoryY and ...N), while
    ''' Element Mandatory takes True/False under the same XML name. The parent element decides which
    ''' vocabulary applies.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_RuleMandatory As String = "Mandatory"
    Public Const gstrXML_ServiceConfiguration_RuleExecution As String = "Execution"
    Public Const gstrXML_ServiceConfiguration_ConditionList As String = "ConditionList"
    Public Const gstrXML_ServiceConfiguration_Condition As String = "Condition"
    ''' <summary>
    ''' "Param" serves both Condition and Action, in the same way DataGroup and Type do.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ConditionParam As String = "Param"
    Public Const gstrXML_ServiceConfiguration_ConditionDataGroup As String = "DataGroup"
    ''' <summary>
    ''' gstrMessageBox_ServiceConfiguration_ConditionOper names EQUAL, PREFIX and RANGE.
    ''' gstr_ServiceConfiguration_Operation holds EQUALS and gstrConstantMatchCreterion holds
    ''' "Prefix", so under Binary comparison these spellings do not match each other.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ConditionOper As String = "Oper"
    Public Const gstrXML_ServiceConfiguration_ConditionType As String = "Type"
    Public Const gstrXML_ServiceConfiguration_Action As String = "Action"
    Public Const gstrXML_ServiceConfiguration_ActionName As String = "Name"
    Public Const gstrXML_ServiceConfiguration_ActionParam As String = "Param"
    ''' <summary>
    ''' Same name as gstrXML_ServiceConfiguration_ConditionDataGroup. Condition and action groups
    ''' are told apart by their parent element, not by this name.
    ''' </summary>
    Public Const gstrXML_ServiceConfiguration_ActionDataGroup As String = "DataGroup"
    Public Const gstrXML_ServiceConfiguration_ActionType As String = "Type"
    ''' <summary>
    ''' Upper-case EQUALS, with a final S.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_Operation As String = "EQUALS"

    '##############Setting the default values for the node Attributes ####################
    Public Const gstr_ServiceConfiguration_ServiceNameDefault As String = ""
    ''' <summary>
    ''' Each XML name above has a matching ...Default constant in this block, so an attribute added
    ''' above needs its own default here as well.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceDescDefault As String = ""
    Public Const gstr_ServiceConfiguration_ServiceTypeNameDefault As String = ""
    Public Const gstr_ServiceConfiguration_ElementNameDefault As String = ""
    Public Const gstr_ServiceConfiguration_ElementTypeDefault As String = ""
    Public Const gstr_ServiceConfiguration_ElementMatchCreterionDefault As String = ""
    Public Const gstr_ServiceConfiguration_ElementDataStructDefault As String = ""
    ''' <summary>
    ''' "Trie" and "Map" are the choices behind
    ''' gstrMessageBox_ServiceConfiguration_ElementDataStruct.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ElementDataStructTrie As String = "Trie"
    Public Const gstr_ServiceConfiguration_ElementDataStructMap As String = "Map"
    Public Const gstr_ServiceConfiguration_ElementMandatoryDefault As String = ""
    ''' <summary>
    ''' Element Mandatory and Data Identifier use True/False, while Element Return, Data Return and
    ''' Rule Mandatory use Yes/No. The two vocabularies are separate values and do not match each
    ''' other.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ElementMandatoryTrue As String = "True"
    ''' <summary>
    ''' CStr(False) gives "False", so this equals the text form of a False Boolean.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ElementMandatoryFalse As String = "False"
    Public Const gstr_ServiceConfiguration_ElementReturnDefault As String = ""
    ''' <summary>
    ''' Yes/No are not Boolean text: Boolean.Parse("Yes") throws a FormatException. A Yes/No value
    ''' therefore has to be compared as a string.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ElementReturnYes As String = "Yes"
    Public Const gstr_ServiceConfiguration_ElementReturnNo As String = "No"
    Public Const gstr_ServiceConfiguration_DataNameDefault As String = ""
    Public Const gstr_ServiceConfiguration_DataDescriptionDefault As String = ""
    Public Const gstr_ServiceConfiguration_DataTypeDefault As String = ""
    Public Const gstr_ServiceConfiguration_DataIdentifierDefault As String = ""
    Public Const gstr_ServiceConfiguration_DataIdentifierTrue As String = "True"
    Public Const gstr_ServiceConfiguration_DataIdentifierFalse As String = "False"
    Public Const gstr_ServiceConfiguration_DataReturnDefault As String = ""
    Public Const gstr_ServiceConfiguration_DataReturnYes As String = "Yes"
    Public Const gstr_ServiceConfiguration_DataReturnNo As String = "No"
    Public Const gstr_ServiceConfiguration_RuleNameDefault As String = ""
    Public Const gstr_ServiceConfiguration_RuleDescDefault As String = ""
    Public Const gstr_ServiceConfiguration_RuleTypeDefault As String = ""
    Public Const gstr_ServiceConfiguration_RulePriorityDefault As String = ""
    Public Const gstr_ServiceConfiguration_RuleActionTypeDefault As String = ""
    Public Const gstr_ServiceConfiguration_RuleMandatoryDefault As String = ""
    Public Const gstr_ServiceConfiguration_RuleExecutionDefault As String = ""
    ''' <summary>
    ''' Rule Mandatory shares the Yes/No vocabulary with Element Return and Data Return.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_RuleMandatoryY As String = "Yes"
    Public Const gstr_ServiceConfiguration_RuleMandatoryN As String = "No"
    Public Const gstr_ServiceConfiguration_ConditionParamDefault As String = ""
    Public Const gstr_ServiceConfiguration_ConditionDataGroupDefault As String = ""
    Public Const gstr_ServiceConfiguration_ConditionOperDefault As String = ""
    Public Const gstr_ServiceConfiguration_ConditionTypeDefault As String = ""
    Public Const gstr_ServiceConfiguration_ActionNameDefault As String = ""
    Public Const gstr_ServiceConfiguration_ActionParamDefault As String = ""
    Public Const gstr_ServiceConfiguration_ActionDataGroupDefault As String = ""
    Public Const gstr_ServiceConfiguration_ActionTypeDefault As String = ""

    '##############################################
    '#MESSAGEBOX REQUIRED ERRORS (known as error4)
    '##############################################

    Public Const gstrMessageBox_ServiceConfiguration_ServiceName As String = "Please enter a name."
    Public Const gstrMessageBox_ServiceConfiguration_ServiceDesc As String = "Please enter a description."
    ''' <summary>
    ''' The name prompts for Service, Service Type, Element, Data, Rule and Action all share the
    ''' text "Please enter a name.". The message alone does not say which field raised it.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ServiceTypeName As String = "Please enter a name."
    Public Const gstrMessageBox_ServiceConfiguration_ElementName As String = "Please enter a name."
    ''' <summary>
    ''' Same text as the Data, Condition and Action type prompts.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ElementType As String = "Please enter a type."
    Public Const gstrMessageBox_ServiceConfiguration_ElementMatchCreterion As String = "Please enter a match creterion."
    ''' <summary>
    ''' Says "select" rather than "enter", as do the other fields with a fixed set of values:
    ''' mandatory and return.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_ElementDataStruct As String = "Please select a data struct."
    Public Const gstrMessageBox_ServiceConfiguration_ElementMandatory As String = "Please select mandatory."
    Public Const gstrMessageBox_ServiceConfiguration_ElementReturn As String = "Please select return."

    Public Const gstrMessageBox_ServiceConfiguration_DataName As String = "Please enter a name."
    Public Const gstrMessageBox_ServiceConfiguration_DataType As String = "Please enter a type."
    Public Const gstrMessageBox_ServiceConfiguration_DataIdentifier As String = "Please select identifier."
    Public Const gstrMessageBox_ServiceConfiguration_DataReturn As String = "Please select return."
    ''' <summary>
    ''' "Description" starts with a capital D here, unlike the other description prompts.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_DataDescription As String = "Please enter a Description."
    Public Const gstrMessageBox_ServiceConfiguration_RuleName As String = "Please enter a name."
    Public Const gstrMessageBox_ServiceConfiguration_RuleDesc As String = "Please enter a description."
    ''' <summary>
    ''' Rule asks the user to "select" a type, while Element, Data, Condition and Action ask to
    ''' "enter" one.
    ''' </summary>
    Public Const gstrMessageBox_ServiceConfiguration_RuleType As String = "Please select a type."
    Public Const gstrMessageBox_ServiceConfiguration_RulePriority As String = "Please enter a priority."
    Public Const gstrMessageBox_ServiceConfiguration_RuleActionType As String = "Please select an action type."
    Public Const gstrMessageBox_ServiceConfiguration_RuleMandatory As String = "Please select mandatory."
    Public Const gstrMessageBox_ServiceConfiguration_RuleExecution As String = "Please select execution."
    Public Const gstrMessageBox_ServiceConfiguration_ConditionParam As String = "Please enter a param."
    Public Const gstrMessageBox_ServiceConfiguration_ConditionDataGroup As String = "Please select a data group."
    Public Const gstrMessageBox_ServiceConfiguration_ConditionOper As String = "Please select operation either EQUAL or PREFIX or RANGE."
    Public Const gstrMessageBox_ServiceConfiguration_ConditionType As String = "Please enter a type."
    Public Const gstrMessageBox_ServiceConfiguration_ActionName As String = "Please enter a name."
    Public Const gstrMessageBox_ServiceConfiguration_ActionParam As String = "Please enter a param."
    Public Const gstrMessageBox_ServiceConfiguration_ActionDataGroup As String = "Please select a data group."
    Public Const gstrMessageBox_ServiceConfiguration_ActionType As String = "Please enter a type."

    '############################################################################

#End Region
#Region "TariffData"

    ''' <summary>
    ''' TD_ codes reuse the RULE and ACTN tails from SC_RULE and SC_ACTN, and BNDL from TC_BNDL, so
    ''' codes must be compared together with their prefix.
    ''' </summary>
    Public Const gstr_TariffData_CodeTariffData As String = "TD_TDTA"
    Public Const gstr_TariffData_CodeTimeBand As String = "TD_TBND"
    Public Const gstr_TariffData_CodeUnitBand As String = "TD_UBND"
    Public Const gstr_TariffData_CodeTariff As String = "TD_TRFF"
    Public Const gstr_TariffData_CodeRow As String = "TD_ROW"
    Public Const gstr_TariffData_CodeAllowance As String = "TD_ALLOW"
    Public Const gstr_TariffData_CodeMaxUsage As String = "TD_MUSG"
    Public Const gstr_TariffData_CodeTariffPlan As String = "TD_TRPL"
    Public Const gstr_TariffData_CodeBundle As String = "TD_BNDL"
    Public Const gstr_TariffData_CodeRule As String = "TD_RULE"
    ''' <summary>
    ''' The component name for Rule Data is gstr_TariffData_RuleDataComponent, "TD_RuleData", not
    ''' built from this code.
    ''' </summary>
    Public Const gstr_TariffData_CodeRuleData As String = "TD_RUDT"
    Public Const gstr_TariffData_CodeAction As String = "TD_ACTN"
    ''' <summary>
    ''' Same text as gstrMenuTariffData and gstr_TariffConfiguration_VERSIONTariffDataDefault.
    ''' </summary>
    Public Const gstr_TariffData_TariffData As String = "Tariff Data"
    Public Const gstr_TariffData_TimeBandList As String = "Time Band List"
    Public Const gstr_TariffData_TimeBand As String = "Time Band"
    Public Const gstr_TariffData_UnitBandList As String = "Unit Band List"
    Public Const gstr_TariffData_UnitBand As String = "Unit Band"
    ''' <summary>
    ''' Upper case with no space, unlike "Unit Band" (gstr_TariffData_UnitBand) and the XML name
    ''' "UnitBand". All three differ.
    ''' </summary>
    Public Const gstr_TariffData_UnitBandTag As String = "UNITBAND"
    Public Const gstr_TariffData_TariffList As String = "Tariff List"
    Public Const gstr_TariffData_Tariff As String = "Tariff"
    ''' <summary>
    ''' Same text as gstr_TariffData_TariffMapNodeTextDefault.
    ''' </summary>
    Public Const gstr_TariffData_TariffMap As String = "Tariff Map"

    ''' <summary>
    ''' "Row" also equals gstr_TariffData_RowNodeTextDefault and gstrXML_TariffData_Row.
    ''' </summary>
    Public Const gstr_TariffData_Row As String = "Row"
    ''' <summary>
    ''' gstrTDTariffMapList holds "TariffMap List", with no space inside TariffMap, so the two do
    ''' not compare equal.
    ''' </summary>
    Public Const gstr_TariffData_TariffMapList As String = "Tariff Map List"
    Public Const gstr_TariffData_BundleList As String = "Bundle List"
    Public Const gstr_TariffData_Bundle As String = "Bundle"
    ''' <summary>
    ''' Same text as gstr_ServiceConfiguration_ServiceList and gstr_TariffConfiguration_ServiceList.
    ''' </summary>
    Public Const gstr_TariffData_ServiceList As String = "Service List"
    ''' <summary>
    ''' Two words here, while gstr_TariffData_PropertiesMaxUsage writes "MaxUsage Properties" and
    ''' the XML name is "MaxUsage".
    ''' </summary>
    Public Const gstr_TariffData_MaxUsage As String = "Max Usage"
    Public Const gstr_TariffData_TariffPlanList As String = "Tariff Plan List"
    Public Const gstr_TariffData_TariffPlan As String = "Tariff Plan"
    Public Const gstr_TariffData_RuleList As String = "Rule List"
    ''' <summary>
    ''' The Instance labels sit beside the plain ones: Rule List and Rule Instance List, Rule and
    ''' Rule Instance, Rule Data List and Rule Instance Data List. Several messages below use the
    ''' Instance wording.
    ''' </summary>
    Public Const gstr_TariffData_RuleInstanceList As String = "Rule Instance List"
    Public Const gstr_TariffData_Rule As String = "Rule"
    Public Const gstr_TariffData_RuleInstance As String = "Rule Instance"
    Public Const gstr_TariffData_RuleDataList As String = "Rule Data List"
    Public Const gstr_TariffData_RuleInstanceDataList As String = "Rule Instance Data List"
    Public Const gstr_TariffData_RuleData As String = "Rule Data"
    Public Const gstr_TariffData_RuleInstanceData As String = "Rule Instance Data"
    Public Const gstr_TariffData_Action As String = "Action"
    ''' <summary>
    ''' True/False as text, the same values as gstr_TariffData_RuleDataActionTrue and
    ''' gstr_TariffData_RuleDataActionFalse.
    ''' </summary>
    Public Const gstr_TariffData_RuleData_ReturnTrue As String = "True"
    Public Const gstr_TariffData_RuleData_ReturnFalse As String = "False"
    Public Const gstr_TariffData_ContextMenu As String = "Context Menu"
    ''####### Tooltips for Plus text(new)##
    Public Const gstr_TariffData_NewTimeBandList As String = "New Time Band List"
    ''##########
    Public Const gstr_TariffData_NewTimeBand As String = "New Time Band"
    Public Const gstr_TariffData_NewUnitBandList As String = "New Unit Band List"
    Public Const gstr_TariffData_NewUnitBand As String = "New Unit Band"
    Public Const gstr_TariffData_NewTariffList As String = "New Tariff List"
    Public Const gstr_TariffData_NewTariff As String = "New Tariff"
    Public Const gstr_TariffData_NewTariffMap As String = "New Tariff Map"
    Public Const gstr_TariffData_NewRow As String = "New Row"
    ''' <summary>
    ''' The XML name is ServiceAllowanceList (gstrXML_TariffData_ServiceAllowanceElementList), and
    ''' the image constant is gint_TariffData_ImageServiceAllowanceList.
    ''' </summary>
    Public Const gstr_TariffData_NewServiceAllowanceList As String = "New Service Allowance List"
    Public Const gstr_TariffData_NewBundle As String = "New Bundle"
    Public Const gstr_TariffData_NewMaxUsage As String = "New Max Usage"
    Public Const gstr_TariffData_NewTariffPlanList As String = "New Tariff Plan List"
    Public Const gstr_TariffData_NewTariffPlan As String = "New Tariff Plan"
    Public Const gstr_TariffData_NewAllowanceElement As String = "New Allowance Element"
    Public Const gstr_TariffData_NewRule As String = "New Rule"
    Public Const gstr_TariffData_NewRuleInstance As String = "New Rule Instance"
    Public Const gstr_TariffData_NewRuleData As String = "New Rule Data"
    Public Const gstr_TariffData_NewRuleInstanceData As String = "New Rule Instance Data"
    ''' <summary>
    ''' Same text as gstr_TariffData_RuleInstanceDataList.
    ''' </summary>
    Public Const gstr_TariffData_RuleDataGrid As String = "Rule Instance Data List"
    Public Const gstr_TariffData_PropertiesTariffData As String = "Tariff Data Properties"
    Public Const gstr_TariffData_PropertiesTimeBand As String = "Time Band Properties"
    Public Const gstr_TariffData_PropertiesUnitBand As String = "Unit Band Properties"
    Public Const gstr_TariffData_PropertiesTariff As String = "Tariff Properties"
    Public Const gstr_TariffData_PropertiesRow As String = "Row Properties"
    Public Const gstr_TariffData_PropertiesBundle As String = "Bundle Properties"
    ''' <summary>
    ''' "MaxUsage" with no space, unlike gstr_TariffData_MaxUsage ("Max Usage").
    ''' </summary>
    Public Const gstr_TariffData_PropertiesMaxUsage As String = "MaxUsage Properties"
    Public Const gstr_TariffData_PropertiesTariffPlan As String = "Tariff Plan Properties"
    Public Const gstr_TariffData_PropertiesAllowanceElement As String = "Allowance Element Properties"
    Public Const gstr_TariffData_PropertiesRule As String = "Rule Properties"
    Public Const gstr_TariffData_PropertiesRuleInstance As String = "Rule Instance Properties"
    Public Const gstr_TariffData_PropertiesRuleData As String = "Rule Data Properties"
    Public Const gstr_TariffData_PropertiesRuleInstanceData As String = "Rule Instance Data Properties"
    Public Const gstr_TariffData_PropertiesAction As String = "Action Properties"
    Public Const gstr_TariffData_Delete As String = "Delete"
    Public Const gstr_TariffData_ExpandAll As String = "Expand All"
    Public Const gstr_TariffData_CollapseAll As String = "Collapse All"
    ''' <summary>
    ''' The label reads "Tariff Class", while the XML name is UsageCount
    ''' (gstrXML_TariffData_TariffPlanUsageCount).
    ''' </summary>
    Public Const gstr_TariffData_TariffPlanUsageCount As String = "Tariff Class"

    ''' <summary>
    ''' The first seven TD_ component names end in "Component", like every SC_ and TC_ component
    ''' name.
    ''' </summary>
    Public Const gstr_TariffData_TariffDataComponent As String = "TD_TariffDataComponent"
    Public Const gstr_TariffData_TimeBandComponent As String = "TD_TimeBandComponent"
    Public Const gstr_TariffData_UnitBandComponent As String = "TD_UnitBandComponent"
    Public Const gstr_TariffData_TariffComponent As String = "TD_TariffComponent"
    Public Const gstr_TariffData_RowComponent As String = "TD_RowComponent"
    Public Const gstr_TariffData_BundleComponent As String = "TD_BundleComponent"
    ''' <summary>
    ''' Holds TD_ServiceComponent, which shares the ServiceComponent tail with
    ''' gstr_ServiceConfiguration_ServiceComponent and gstr_TariffConfiguration_ServiceComponent and
    ''' differs from them only in its prefix.
    ''' </summary>
    Public Const gstr_TariffData_MaxUsageComponent As String = "TD_ServiceComponent"
    ''' <summary>
    ''' From here on the values drop the "Component" suffix, so these names cannot be built by
    ''' appending it.
    ''' </summary>
    Public Const gstr_TariffData_TariffPlanComponent As String = "TD_TariffPlan"
    Public Const gstr_TariffData_AllowanceElementComponent As String = "TD_AllowanceElement"
    ''' <summary>
    ''' "TD_Rule" is a prefix of "TD_RuleData", so a StartsWith("TD_Rule") test matches both.
    ''' </summary>
    Public Const gstr_TariffData_RuleComponent As String = "TD_Rule"
    Public Const gstr_TariffData_RuleDataComponent As String = "TD_RuleData"
    Public Const gstr_TariffData_ActionComponent As String = "TD_Action"

    '##############
    '#### IMAGES FOR TREE NODES    ####
    '##############
    Public Const gint_TariffData_ImageTimeBandList As Integer = 27
    ''' <summary>
    ''' Tariff Data reuses positions 15, 6, 16, 11 and 13 from the Service Configuration set, so
    ''' changing one of those images changes both trees.
    ''' </summary>
    Public Const gint_TariffData_ImageTimeBand As Integer = 20
    ''' <summary>
    ''' Position 28 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageUnitBandList As Integer = 28
    Public Const gint_TariffData_ImageUnitBand As Integer = 21
    ''' <summary>
    ''' Position 29 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageTariffList As Integer = 29
    Public Const gint_TariffData_ImageTariff As Integer = 22
    ''' <summary>
    ''' Position 23 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageTariffMap As Integer = 23
    ''' <summary>
    ''' Position 24 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageRow As Integer = 24
    ''' <summary>
    ''' Position 30 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageServiceAllowanceList As Integer = 30
    ''' <summary>
    ''' Position 25 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageAllowance As Integer = 25
    Public Const gint_TariffData_ImageServiceList As Integer = 15
    Public Const gint_TariffData_ImageService As Integer = 6
    ''' <summary>
    ''' Position 31 is shared with gint_TariffConfiguration_ImageTariffPlanList.
    ''' </summary>
    Public Const gint_TariffData_ImageTariffPlanList As Integer = 31
    ''' <summary>
    ''' Position 19 is shared with gint_TariffConfiguration_ImageTariffPlan.
    ''' </summary>
    Public Const gint_TariffData_ImageTariffPlan As Integer = 19
    ''' <summary>
    ''' Position 26 is used only here.
    ''' </summary>
    Public Const gint_TariffData_ImageAllowanceElement As Integer = 26
    Public Const gint_TariffData_ImageRuleList As Integer = 16
    Public Const gint_TariffData_ImageRule As Integer = 11
    ''' <summary>
    ''' Positions 36 and 37 are used only in this set, for Rule Data and Rule Data List.
    ''' </summary>
    Public Const gint_TariffData_ImageRuleData As Integer = 36
    Public Const gint_TariffData_ImageRuleDataList As Integer = 37
    Public Const gint_TariffData_ImageAction As Integer = 13
    ''' <summary>
    ''' Position 42 is shared with gint_TariffConfiguration_ImageBundle.
    ''' </summary>
    Public Const gint_TariffData_ImageBundle As Integer = 42
    Public Const gint_TariffData_ImageMaxUsage As Integer = 43

    '##############################################
    '#MESSAGEBOX ERRORS NEW NODE ERRORS (known as error1)
    '##############################################

    Public Const gstrMessageBox_TariffData_TimeBand_TimeBandList As String = "Time Band should be a child of Time Band List only."
    ''' <summary>
    ''' Same pattern as the Service Configuration messages: "&lt;kind&gt; should be a child of
    ''' &lt;parent&gt; only."
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBand_UnitBandList As String = "Unit Band should be a child of Unit Band List only."
    Public Const gstrMessageBox_TariffData_Tariff_TariffList As String = "Tariff should be a child of Tariff List only."
    ''' <summary>
    ''' Unlike its neighbours, this message limits a count: one Tariff Map, which
    ''' gstrMessageBox_TariffData_TariffMap_Tariff places under a Tariff.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_OneTariffMap As String = "There should be one Tariff Map only."
    Public Const gstrMessageBox_TariffData_TariffMap_Tariff As String = "Tariff Map should be a child of Tariff only."
    Public Const gstrMessageBox_TariffData_Row_TariffMap As String = "Row should be a child of Tariff Map only."
    Public Const gstrMessageBox_TariffData_Bundle_BundleList As String = "Bundle should be a child of Bundle List only."
    ''' <summary>
    ''' MaxUsage is written without a space here, while the label gstr_TariffData_MaxUsage has one.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MaxUsage_Bundle As String = "MaxUsage should be a child of Bundle only."
    Public Const gstrMessageBox_TariffData_TariffPlan_TariffPlanList As String = "Tariff Plan should be a child of Tariff Plan List only."
    ''' <summary>
    ''' Allowance Element sits under Tariff Plan, not under a list of its own.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_AllowanceElement_TariffPlan As String = "Allowance Element should be a child of Tariff Plan only."
    Public Const gstrMessageBox_TariffData_Rule_RuleList As String = "Rule should be a child of Rule List only."
    ''' <summary>
    ''' Reads "Rule Data List", while the label is "Rule Instance Data List"
    ''' (gstr_TariffData_RuleInstanceDataList).
    ''' </summary>
    Public Const gstrMessageBox_TariffData_RuleData_RuleDataList As String = "Rule Data should be a child of Rule Data List only."

    '##############################################
    '#MESSAGEBOX ERRORS DELETE NODE ERRORS (known as error2)
    '##############################################

    Public Const gstrMessageBox_TariffData_TariffDataDelete As String = "You cannot delete the Tariff Data."
    Public Const gstrMessageBox_TariffData_TimeBandListDelete As String = "You cannot delete the Time Band List."
    Public Const gstrMessageBox_TariffData_UnitBandListDelete As String = "You cannot delete the Unit Band List."
    Public Const gstrMessageBox_TariffData_TariffListDelete As String = "You cannot delete the Tariff List."
    Public Const gstrMessageBox_TariffData_BundleListDelete As String = "You cannot delete the Bundle List."
    ''' <summary>
    ''' Bundle and MaxUsage are refused deletion here, although both have New texts
    ''' (gstr_TariffData_NewBundle and gstr_TariffData_NewMaxUsage).
    ''' </summary>
    Public Const gstrMessageBox_TariffData_BundleDelete As String = "You cannot delete the Bundle."
    Public Const gstrMessageBox_TariffData_MaxUsageDelete As String = "You cannot delete the MaxUsage."
    Public Const gstrMessageBox_TariffData_ServiceListDelete As String = "You cannot delete the Service List."
    Public Const gstrMessageBox_TariffData_TariffPlanListDelete As String = "You cannot delete the Tariff Plan List."
    ''' <summary>
    ''' Reads "Rule Instance List", the text of gstr_TariffData_RuleInstanceList.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_RuleListDelete As String = "You cannot delete the Rule Instance List."
    Public Const gstrMessageBox_TariffData_RuleDataListDelete As String = "You cannot delete the Rule Instance Data List."
    Public Const gstrMessageBox_TariffData_ActionDelete As String = "You cannot delete the Action."
    ''' <summary>
    ''' Same text as gstrMessageBox_Generic_Information.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_Information As String = "Information"

    '##############################################
    '#MESSAGEBOX ERRORS MISSING PROPERTIES (known as error3)
    '##############################################

    Public Const gstrMessageBox_TariffData_MissingTariffDataProperties As String = "Please enter the Tariff Data Properties."
    Public Const gstrMessageBox_TariffData_MissingTimeBandProperties As String = "Please enter the Time Band Properties."
    Public Const gstrMessageBox_TariffData_MissingUnitBandProperties As String = "Please enter the Unit Band Properties."
    ''' <summary>
    ''' Same "Please enter the " &amp; title &amp; "." pattern as the Service Configuration set. For
    ''' example, gstr_TariffData_PropertiesTariff gives "Please enter the Tariff Properties.".
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MissingTariffProperties As String = "Please enter the Tariff Properties."
    Public Const gstrMessageBox_TariffData_MissingRowProperties As String = "Please enter the Row Properties."
    ''' <summary>
    ''' "TariffMap List" is the text of gstrTDTariffMapList.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MissingTariffMapList As String = "Please enter the TariffMap List."
    ''' <summary>
    ''' These read as a set: the two Select texts ask for a choice, and
    ''' gstrMessageBox_TariffData_One_TimeBand_UnitBand limits it to one of each. The
    ''' allowance-element and Rule messages below follow the same pairing.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_Select_TimeBand As String = "Please select a time band."
    Public Const gstrMessageBox_TariffData_Select_UnitBand As String = "Please select an unit band."
    Public Const gstrMessageBox_TariffData_One_TimeBand_UnitBand As String = "There should be only one time band and unit band."
    Public Const gstrMessageBox_TariffData_Select_AllowanceElement As String = "Please select an allowance element."
    Public Const gstrMessageBox_TariffData_One_AllowanceElement As String = "There should be only one allowance element."
    Public Const gstrMessageBox_TariffData_Select_Rule As String = "Please select a Rule."
    Public Const gstrMessageBox_TariffData_RuleId As String = "Plese enter a Rule id."
    Public Const gstrMessageBox_TariffData_One_Rule As String = "There should be only one Rule."
    Public Const gstrMessageBox_TariffData_MissingBundleProperties As String = "Please enter the Bundle Properties."
    ''' <summary>
    ''' "Max Usage" with a space here, while gstr_TariffData_PropertiesMaxUsage writes MaxUsage.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MissingMaxUsageProperties As String = "Please enter the Max Usage Properties."
    Public Const gstrMessageBox_TariffData_MissingTariffPlanProperties As String = "Please enter the Tariff Plan Properties."
    ''' <summary>
    ''' Says "Rule Instance Properties", matching gstr_TariffData_PropertiesRuleInstance rather than
    ''' gstr_TariffData_PropertiesRule.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MissingRuleProperties As String = "Please enter the Rule Instance Properties."
    Public Const gstrMessageBox_TariffData_MissingRuleDataProperties As String = "Please enter the Rule Instance Data Properties."
    Public Const gstrMessageBox_TariffData_MissingAllowanceElementProperties As String = "Please enter the Allowance Element Properties."
    Public Const gstrMessageBox_TariffData_MissingActionProperties As String = "Please enter the Action Properties."
    Public Const gstrMessageBox_TariffData_MissingRuleIstanceDataList As String = "Please enter the Rule Instance Data List."

    '##############################################
    '#XML FILE GUI OPERATION TariffData
    '##############################################

    Public Const gstrXML_TariffData_DefaultExt As String = "xml"
    ''' <summary>
    ''' Same filter text as the Service Configuration set and every other XML dialog here; only the
    ''' titles differ.
    ''' </summary>
    Public Const gstrXML_TariffData_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_TariffData_FilterIndex As Integer = 1
    Public Const gstrXML_TariffData_OverwritePrompt As Boolean = True
    Public Const gstrXML_TariffData_TitleSaveTariffDataXML As String = "Save the Tariff Data xml"
    ''' <summary>
    ''' Joined after gstrXML_TariffData_TitleOpen it gives "Open the Tariff Data xml....".
    ''' </summary>
    Public Const gstrXML_TariffData_TitleExtn As String = "...."
    Public Const gstrXML_TariffData_TitleOpen As String = "Open the Tariff Data xml"

    '##############Opening data from the Xml document ####################
    Public Const gstrXML_TariffData_TariffData As String = "TariffData"
    ''' <summary>
    ''' Same text as the service configuration root name
    ''' gstrXML_ServiceConfiguration_ServiceConfiguration, but here it names an item inside a tariff
    ''' data file.
    ''' </summary>
    Public Const gstrXML_TariffData_TariffDataServiceConfiguration As String = "ServiceConfiguration"
    Public Const gstrXML_TariffData_TimeBandList As String = "TimeBandList"
    Public Const gstrXML_TariffData_TimeBand As String = "TimeBand"
    Public Const gstrXML_TariffData_TimeBandName As String = "Name"
    ''' <summary>
    ''' Its values are Special and Normal (gstr_TariffData_TimeBandTypeSpecial and
    ''' gstr_TariffData_TimeBandTypeNormal). SpecialDate is a separate name beside it.
    ''' </summary>
    Public Const gstrXML_TariffData_TimeBandType As String = "Type"
    Public Const gstrXML_TariffData_TimeBandSpecialDate As String = "SpecialDate"
    ''' <summary>
    ''' The whole-day bounds gstrTDTimeBandStartTime and gstrTDTimeBandEndTime are written in the
    ''' zero-padded hh:mm:ss form.
    ''' </summary>
    Public Const gstrXML_TariffData_TimeBandStartTime As String = "StartTime"
    Public Const gstrXML_TariffData_TimeBandEndTime As String = "EndTime"
    ''' <summary>
    ''' The day values are the English names Monday to Sunday below.
    ''' gstrMessageBox_TariffData_TimeBandStartDayEndDay states that the end day must be greater
    ''' than the start day.
    ''' </summary>
    Public Const gstrXML_TariffData_TimeBandStartDay As String = "StartDay"
    Public Const gstrXML_TariffData_TimeBandEndDay As String = "EndDay"
    Public Const gstrXML_TariffData_TimeBandDesc As String = "Desc"
    Public Const gstrXML_TariffData_UnitBandList As String = "UnitBandList"
    Public Const gstrXML_TariffData_UnitBand As String = "UnitBand"
    Public Const gstrXML_TariffData_UnitBandName As String = "Name"
    Public Const gstrXML_TariffData_UnitBandDesc As String = "Desc"
    ''' <summary>
    ''' Also the text of gstrRuleConfigurationParameterChrage, and distinct from the upper-case
    ''' CHARGE of gstr_ServiceConfiguration_Action_ChargeParam.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandCharge As String = "Charge"
    ''' <summary>
    ''' gstrTDUnitBandUnitSize and gstrMessageBox_TariffData_UnitBandUnitSizeINGB state the limits
    ''' on this value: greater than 0 and not greater than 2GB.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandUnitSize As String = "UnitSize"
    ''' <summary>
    ''' gstrTDUnitBandEndErrorMsg2 states the rule for Times: only positive integers greater than 0.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandTimes As String = "Times"
    ''' <summary>
    ''' gstrErrorMessage8 calls this "Next UB Name": one unit band can name another here.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandNextUBName As String = "NextUBName"
    ''' <summary>
    ''' VolumeType values are Data, Time and Number, each with a longer display string.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandVolumeType As String = "VolumeType"
    ''' <summary>
    ''' Values are Debit and Credit (gstr_TariffData_UnitBandActionDebit and
    ''' gstr_TariffData_UnitBandActionCredit).
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandAction As String = "Action"
    ''' <summary>
    ''' Its text values are NORMAL and TIERED (gstrTDNormalUnitBandType, gstrTDTiredUnitBandType).
    ''' gstrTDTiredUnitBandTypeForRating holds a different spelling.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandType As String = "Type"
    Public Const gstrXML_TariffData_TariffList As String = "TariffList"
    Public Const gstrXML_TariffData_Tariff As String = "Tariff"
    Public Const gstrXML_TariffData_TariffName As String = "Name"
    Public Const gstrXML_TariffData_TariffDesc As String = "Desc"
    Public Const gstrXML_TariffData_TariffVolumeType As String = "VolumeType"
    ''' <summary>
    ''' MinCharge is also the XML name gstrXML_TariffData_TariffPlanMinCharge, used for tariff
    ''' plans.
    ''' </summary>
    Public Const gstrXML_TariffData_TariffMinCharge As String = "MinCharge"
    Public Const gstrXML_TariffData_TariffMaxCharge As String = "MaxCharge"
    ''' <summary>
    ''' Takes Yes/No, through gstr_TariffData_TariffTimeBandSwitchY and
    ''' gstr_TariffData_TariffTimeBandSwitchN.
    ''' </summary>
    Public Const gstrXML_TariffData_TariffTimeBandSwitch As String = "TimeBandSwitch"
    ''' <summary>
    ''' The same name serves bundles (gstrXML_TariffData_BundleRefundPercentage), whose default
    ''' gstr_TariffData_BundleRefundPercentageDefault is the Integer 100.
    ''' </summary>
    Public Const gstrXML_TariffData_TariffRefundPercentage As String = "RefundPercentage"
    Public Const gstrXML_TariffData_TariffStepChargeType As String = "StepChargeType"
    Public Const gstrXML_TariffData_TariffMap As String = "TariffMap"
    Public Const gstrXML_TariffData_Row As String = "Row"
    ''' <summary>
    ''' Inside a Row, TimeBand and UnitBand use the same names as the elements
    ''' gstrXML_TariffData_TimeBand and gstrXML_TariffData_UnitBand. A search by name alone finds
    ''' both the list entries and the row references.
    ''' </summary>
    Public Const gstrXML_TariffData_RowTimeBand As String = "TimeBand"
    Public Const gstrXML_TariffData_RowUnitBand As String = "UnitBand"
    Public Const gstrXML_TariffData_BundleList As String = "BundleList"
    ''' <summary>
    ''' Also the text of gstrXML_TariffConfiguration_Bundle and gstr_TariffDataBundle.
    ''' </summary>
    Public Const gstrXML_TariffData_Bundle As String = "Bundle"
    Public Const gstrXML_TariffData_BundleName As String = "Name"
    ''' <summary>
    ''' A bundle has both Type and BundleType, and they are different names.
    ''' </summary>
    Public Const gstrXML_TariffData_BundleType As String = "Type"
    Public Const gstrXML_TariffData_BundleDesc As String = "Desc"
    ''' <summary>
    ''' Values are Number, Data, Time, Points and Currency, from the
    ''' gstr_TariffData_BundleBundleType constants.
    ''' </summary>
    Public Const gstrXML_TariffData_BundleBundleType As String = "BundleType"
    Public Const gstrXML_TariffData_BundleRefundPercentage As String = "RefundPercentage"
    Public Const gstrXML_TariffData_BundlePriority As String = "Priority"
    Public Const gstrXML_TariffData_BundleAction As String = "Action"
    ''' <summary>
    ''' StartDate and EndDate serve bundles, tariff plans and VERSION under the same names.
    ''' gstrMessageBox_TariffData_BundleStartDateEndDate states that the end must be greater than
    ''' the start.
    ''' </summary>
    Public Const gstrXML_TariffData_BundleStartDate As String = "StartDate"
    Public Const gstrXML_TariffData_BundleEndDate As String = "EndDate"
    ''' <summary>
    ''' Upper case with underscores, unlike the names around it. The same two names serve tariff
    ''' plans (gstrXML_TariffData_TariffPlanInitBlock and gstrXML_TariffData_TariffPlanMaxBlock).
    ''' </summary>
    Public Const gstrXML_TariffData_BundleInitBlock As String = "INIT_BLOCK"
    Public Const gstrXML_TariffData_BundleMaxBlock As String = "MAX_BLOCK"
    Public Const gstrXML_TariffData_ServiceList As String = "ServiceList"
    ''' <summary>
    ''' MaxUsage holds Number, Data, Time and Currency, four of the five bundle types; Points has no
    ''' counterpart here.
    ''' </summary>
    Public Const gstrXML_TariffData_MaxUsage As String = "MaxUsage"
    Public Const gstrXML_TariffData_MaxUsageNumber As String = "Number"
    Public Const gstrXML_TariffData_MaxUsageData As String = "Data"
    Public Const gstrXML_TariffData_MaxUsageTime As String = "Time"
    Public Const gstrXML_TariffData_MaxUsageCurrency As String = "Currency"
    Public Const gstrXML_TariffData_TariffPlanList As String = "TariffPlanList"
    Public Const gstrXML_TariffData_TariffPlan As String = "TariffPlan"
    Public Const gstrXML_TariffData_TariffPlanName As String = "Name"
    Public Const gstrXML_TariffData_TariffPlanDesc As String = "Desc"
    Public Const gstrXML_TariffData_TariffPlanType As String = "Type"
    Public Const gstrXML_TariffData_TariffPlanPriority As String = "Priority"
    Public Const gstrXML_TariffData_TariffPlanStartDate As String = "StartDate"
    Public Const gstrXML_TariffData_TariffPlanEndDate As String = "EndDate"
    Public Const gstrXML_TariffData_TariffPlanUsageCount As String = "UsageCount"
    Public Const gstrXML_TariffData_TariffPlanInitBlock As String = "INIT_BLOCK"
    Public Const gstrXML_TariffData_TariffPlanMaxBlock As String = "MAX_BLOCK"
    Public Const gstrXML_TariffData_TariffPlanMinCharge As String = "MinCharge"
    ''' <summary>
    ''' Holds ServiceAllowanceList, while the constant name says ServiceAllowanceElementList. The
    ''' value is what has to match the file.
    ''' </summary>
    Public Const gstrXML_TariffData_ServiceAllowanceElementList As String = "ServiceAllowanceList"
    Public Const gstrXML_TariffData_AllowanceElement As String = "AllowanceElement"
    Public Const gstrXML_TariffData_RuleList As String = "RuleList"
    Public Const gstrXML_TariffData_Rule As String = "Rule"
    ''' <summary>
    ''' Mixed-case "Id", the same text as gstrXML_TariffConfiguration_RuleListId.
    ''' </summary>
    Public Const gstrXML_TariffData_RuleID As String = "Id"
    Public Const gstrXML_TariffData_RuleName As String = "Name"

    Public Const gstrXML_TariffData_RuleDataList As String = "RuleDataList"
    Public Const gstrXML_TariffData_RuleData As String = "RuleData"
    Public Const gstrXML_TariffData_RuleDataTariffPlan As String = "TariffPlan"
    ''' <summary>
    ''' "Group" also equals gstrXML_TariffConfiguration_Group.
    ''' </summary>
    Public Const gstrXML_TariffData_RuleDataGroup As String = "Group"
    Public Const gstrXML_TariffData_RuleDataAction As String = "Action"
    ''' <summary>
    ''' gstrMessageBox_TariffData_UnitBandDataUnit prompts for this value.
    ''' </summary>
    Public Const gstrXML_TariffData_UnitBandDataUnit As String = "DataUnit"

    '##############Setting the default values for the node Attributes ####################
    Public Const gstr_TariffData_TariffDataServiceConfigurationDefault As String = ""
    Public Const gstr_TariffData_TimeBandNameDefault As String = ""
    ''' <summary>
    ''' Special/Normal are mixed case, while gstrTDNormalUnitBandType is NORMAL. Time band types and
    ''' unit band types are separate vocabularies.
    ''' </summary>
    Public Const gstr_TariffData_TimeBandTypeSpecial As String = "Special"
    Public Const gstr_TariffData_TimeBandTypeNormal As String = "Normal"
    Public Const gstr_TariffData_TimeBandTypeDefault As String = ""
    Public Const gstr_TariffData_TimeBandSpecialDateDefault As String = ""
    Public Const gstr_TariffData_TimeBandStartTimeDefault As String = ""
    Public Const gstr_TariffData_TimeBandEndTimeDefault As String = ""
    Public Const gstr_TariffData_TimeBandStartDayDefault As String = ""
    ''' <summary>
    ''' Same names as System.DayOfWeek, but that enum numbers Sunday 0 and Saturday 6, while this
    ''' list runs Monday to Sunday. Ordering days by enum value and by this list gives different
    ''' results.
    ''' </summary>
    Public Const gstr_TariffData_TimeBandStartDayEndDayMonday As String = "Monday"
    Public Const gstr_TariffData_TimeBandStartDayEndDayTuesday As String = "Tuesday"
    Public Const gstr_TariffData_TimeBandStartDayEndDayWednesday As String = "Wednesday"
    Public Const gstr_TariffData_TimeBandStartDayEndDayThursday As String = "Thursday"
    Public Const gstr_TariffData_TimeBandStartDayEndDayFriday As String = "Friday"
    Public Const gstr_TariffData_TimeBandStartDayEndDaySaturday As String = "Saturday"
    Public Const gstr_TariffData_TimeBandStartDayEndDaySunday As String = "Sunday"
    Public Const gstr_TariffData_TimeBandEndDayDefault As String = ""
    Public Const gstr_TariffData_TimeBandDescDefault As String = ""
    Public Const gstr_TariffData_UnitBandNameDefault As String = ""
    Public Const gstr_TariffData_UnitBandDescDefault As String = ""
    Public Const gstr_TariffData_UnitBandChargeDefault As String = ""
    Public Const gstr_TariffData_UnitBandUnitSizeDefault As String = ""
    Public Const gstr_TariffData_UnitBandTimesDefault As String = ""
    Public Const gstr_TariffData_UnitBandNextUBNameDefault As String = ""
    Public Const gstr_TariffData_UnitBandVolumeTypeDefault As String = ""
    Public Const gstr_TariffData_UnitBandVolumeTypeData As String = "Data"
    Public Const gstr_TariffData_UnitBandVolumeTypeTime As String = "Time"
    Public Const gstr_TariffData_UnitBandVolumeTypeNumber As String = "Number"
    ''' <summary>
    ''' Each display string pairs with a stored value above: Data with "Data Volume(bytes)", Time
    ''' with "Duration(seconds)", Number with "Service Units(Number/Usage)". The two lists have to
    ''' stay aligned.
    ''' </summary>
    Public Const gstr_TariffData_UnitBandVolumeTypeDisplayData As String = "Data Volume(bytes)"
    Public Const gstr_TariffData_UnitBandVolumeTypeDisplayTime As String = "Duration(seconds)"
    Public Const gstr_TariffData_UnitBandVolumeTypeDisplayNumber As String = "Service Units(Number/Usage)"
    Public Const gstr_TariffData_UnitBandActionDefault As String = ""
    Public Const gstr_TariffData_UnitBandTypeDefault As String = ""
    ''' <summary>
    ''' Debit is listed before Credit here, while the bundle actions list Credit first. The texts
    ''' are the same either way.
    ''' </summary>
    Public Const gstr_TariffData_UnitBandActionDebit As String = "Debit"
    Public Const gstr_TariffData_UnitBandActionCredit As String = "Credit"
    ''' <summary>
    ''' Same True/False text as gstr_TariffData_RuleData_ReturnTrue and
    ''' gstr_TariffData_RuleData_ReturnFalse.
    ''' </summary>
    Public Const gstr_TariffData_RuleDataActionTrue As String = "True"
    Public Const gstr_TariffData_RuleDataActionFalse As String = "False"
    Public Const gstr_TariffData_TariffNameDefault As String = ""
    Public Const gstr_TariffData_TariffDescDefault As String = ""
    Public Const gstr_TariffData_TariffVolumeTypeDefault As String = ""
    Public Const gstr_TariffData_TariffStepChargeTypeDefault As String = ""
    ''' <summary>
    ''' The tariff volume types repeat the unit band values and display strings exactly, so either
    ''' set can map a display string back to Data, Time or Number.
    ''' </summary>
    Public Const gstr_TariffData_TariffVolumeTypeData As String = "Data"
    Public Const gstr_TariffData_TariffVolumeTypeTime As String = "Time"
    Public Const gstr_TariffData_TariffVolumeTypeNumber As String = "Number"
    Public Const gstr_TariffData_TariffVolumeTypeDisplayData As String = "Data Volume(bytes)"
    Public Const gstr_TariffData_TariffVolumeTypeDisplayTime As String = "Duration(seconds)"
    Public Const gstr_TariffData_TariffVolumeTypeDisplayNumber As String = "Service Units(Number/Usage)"
    Public Const gstr_TariffData_TariffMinChargeDefault As String = ""
    Public Const gstr_TariffData_TariffMaxChargeDefault As String = ""
    Public Const gstr_TariffData_TariffTimeBandSwitchDefault As String = ""
    Public Const gstr_TariffData_TariffRefundPercentageDefault As String = ""
    ''' <summary>
    ''' Yes/No, like the other switch-style values in this class.
    ''' </summary>
    Public Const gstr_TariffData_TariffTimeBandSwitchY As String = "Yes"
    Public Const gstr_TariffData_TariffTimeBandSwitchN As String = "No"
    Public Const gstr_TariffData_RowTimeBandDefault As String = ""
    Public Const gstr_TariffData_RowUnitBandDefault As String = ""
    Public Const gstr_TariffData_BundleNameDefault As String = ""
    Public Const gstr_TariffData_BundleTypeDefault As String = ""
    Public Const gstr_TariffData_BundleDescDefault As String = ""
    Public Const gstr_TariffData_BundlePriorityDefault As String = ""
    Public Const gstr_TariffData_BundleBundleTypeDefault As String = ""
    ''' <summary>
    ''' The only default here typed Integer. With Option Strict Off it converts silently to "100"
    ''' wherever a String is expected.
    ''' </summary>
    Public Const gstr_TariffData_BundleRefundPercentageDefault As Integer = 100
    Public Const gstr_TariffData_BundleActionDefault As String = ""
    Public Const gstr_TariffData_BundleStartDateDefault As String = ""
    Public Const gstr_TariffData_BundleEndDateDefault As String = ""
    Public Const gstr_TariffData_BundleInitBlockDefault As String = ""
    Public Const gstr_TariffData_BundleMaxBlockDefault As String = ""
    ''' <summary>
    ''' Number, Data and Time match the MaxUsage XML names gstrXML_TariffData_MaxUsageNumber,
    ''' gstrXML_TariffData_MaxUsageData and gstrXML_TariffData_MaxUsageTime.
    ''' </summary>
    Public Const gstr_TariffData_BundleBundleTypeNumber As String = "Number"
    Public Const gstr_TariffData_BundleBundleTypeData As String = "Data"
    Public Const gstr_TariffData_BundleBundleTypeTime As String = "Time"
    ''' <summary>
    ''' Points and Currency have no display string below, unlike Number, Data and Time.
    ''' </summary>
    Public Const gstr_TariffData_BundleBundleTypePoints As String = "Points"
    ''' <summary>
    ''' "Currency" also equals gstrXML_TariffData_MaxUsageCurrency.
    ''' </summary>
    Public Const gstr_TariffData_BundleBundleTypeCurrency As String = "Currency"
    ''' <summary>
    ''' Credit and Debit here have the same text as the unit band actions.
    ''' </summary>
    Public Const gstr_TariffData_BundleActionCredit As String = "Credit"
    Public Const gstr_TariffData_BundleActionDebit As String = "Debit"
    ''' <summary>
    ''' Same display strings as the unit band and tariff volume display sets.
    ''' </summary>
    Public Const gstr_TariffData_BundleBundleTypeDisplayNumber As String = "Service Units(Number/Usage)"
    Public Const gstr_TariffData_BundleBundleTypeDisplayData As String = "Data Volume(bytes)"
    Public Const gstr_TariffData_BundleBundleTypeDisplayTime As String = "Duration(seconds)"
    Public Const gstr_TariffData_MaxUsageNumberDefault As String = ""
    Public Const gstr_TariffData_MaxUsageDataDefault As String = ""
    Public Const gstr_TariffData_MaxUsageTimeDefault As String = ""
    Public Const gstr_TariffData_MaxUsageCurrencyDefault As String = ""
    ''' <summary>
    ''' These carry the gstrXML_ prefix but are defaults, not XML names. Each stands beside the
    ''' gstr_ default for the same MaxUsage field just above.
    ''' </summary>
    Public Const gstrXML_TariffData_MaxUsageNumberDefault As String = ""
    Public Const gstrXML_TariffData_MaxUsageDataDefault As String = ""
    Public Const gstrXML_TariffData_MaxUsageTimeDefault As String = ""
    Public Const gstrXML_TariffData_MaxUsageCurrencyDefault As String = ""
    Public Const gstr_TariffData_TariffPlanNameDefault As String = ""
    Public Const gstr_TariffData_TariffPlanDescDefault As String = ""
    Public Const gstr_TariffData_TariffPlanPriorityDefault As String = ""
    Public Const gstr_TariffData_TariffPlanTypeDefault As String = ""
    Public Const gstr_TariffData_TariffPlanTypeBTP As String = "BTP"
    ''' <summary>
    ''' Pairs with gstr_TariffData_TariffPlanTypeBTP. PTP pairs with
    ''' gstr_TariffData_TariffPlanTypePromotionalTariffPlan, and VATP has no display text.
    ''' </summary>
    Public Const gstr_TariffData_TariffPlanTypeBaseTariffPlan As String = "Base Tariff Plan"
    Public Const gstr_TariffData_TariffPlanTypeVATP As String = "VATP"
    Public Const gstr_TariffData_TariffPlanTypePTP As String = "PTP"

    Public Const gstr_TariffData_TariffPlanTypePromotionalTariffPlan As String = "Promotional Tariff Plan"


    Public Const gstr_TariffData_TariffPlanStartDateDefault As String = ""
    Public Const gstr_TariffData_TariffPlanEndDateDefault As String = ""
    Public Const gstr_TariffData_TariffPlanUsageCountDefault As String = ""
    Public Const gstr_TariffData_TariffPlanInitBlockDefault As String = ""
    Public Const gstr_TariffData_TariffPlanMaxBlockDefault As String = ""
    Public Const gstr_TariffData_TariffPlanMinChargeDefault As String = ""
    Public Const gstr_TariffData_AllowanceElementAllowanceElementDefault As String = ""
    Public Const gstr_TariffData_ActionActionDefault As String = ""
    Public Const gstr_TariffData_RuleDataTariffPlanDefault As String = ""
    Public Const gstr_TariffData_RuleDataGroupDefault As String = ""
    Public Const gstr_TariffData_RuleDataActionDefault As String = ""
    Public Const gstr_TariffData_RuleIdDefault As String = ""
    Public Const gstr_TariffData_ruleNameDefault As String = ""
    Public Const gstr_TariffData_Default As String = ""
    ''' <summary>
    ''' Has no final period, while gstr_TariffConfiguration_Version_ServiceConfiguration has one, so
    ''' the two do not compare equal.
    ''' </summary>
    Public Const gstr_TariffData_ServiceConfiguration As String = "ServiceConfiguration File Name"

    '##############################################
    '#MESSAGEBOX REQUIRED ERRORS (known as error4)
    '##############################################

    Public Const gstrMessageBox_TariffData_TariffDataServiceConfiguration As String = "Please select a Service Configuration XML."
    Public Const gstrMessageBox_TariffData_TimeBandName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffData_TimeBandType As String = "Please enter a type."
    Public Const gstrMessageBox_TariffData_TimeBandSpecialDate As String = "Please enter a special date."
    Public Const gstrMessageBox_TariffData_TimeBandStartTime As String = "Please enter a start time."
    Public Const gstrMessageBox_TariffData_TimeBandEndTime As String = "Please enter an end time."
    ''' <summary>
    ''' Zero-padded "hh:mm:ss" strings order correctly as text: "09:30:00" is less than "17:00:00".
    ''' Without padding, "9:30:00" compares after "17:00:00", because "9" is greater than "1".
    ''' </summary>
    Public Const gstrMessageBox_TariffData_TimeBandStartTimeEndTime As String = "End time should be greater than start time."
    Public Const gstrMessageBox_TariffData_TimeBandStartDay As String = "Please select a start day."
    Public Const gstrMessageBox_TariffData_TimeBandEndDay As String = "Please select an end day."
    ''' <summary>
    ''' Which day is greater depends on the order used. By the Monday-to-Sunday list, Friday to
    ''' Monday fails this rule even though it spans a weekend.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_TimeBandStartDayEndDay As String = "End day should be greater than start day."
    Public Const gstrMessageBox_TariffData_TimeBandDesc As String = "Please enter a description."
    Public Const gstrMessageBox_TariffData_UnitBandName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffData_UnitBandDesc As String = "Please enter a description."
    Public Const gstrMessageBox_TariffData_UnitBandCharge As String = "Please enter a charge."
    Public Const gstrMessageBox_TariffData_UnitBandUnitSize As String = "Please enter a unit size."
    ''' <summary>
    ''' 2 GB is 2,147,483,648 bytes (2^31), one more than Int32.MaxValue, so a unit size at that
    ''' limit does not fit in an Integer.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBandUnitSizeINGB As String = "Unit size should not be greater than 2GB."
    ''' <summary>
    ''' gstrTDUnitBandEndErrorMsg2 states the fuller rule for times: positive integers greater than
    ''' 0.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBandTimes As String = "Please enter times."
    Public Const gstrMessageBox_TariffData_UnitBandNextUBName As String = "Please select a next ub name."
    Public Const gstrMessageBox_TariffData_UnitBandVolumeType As String = "Please select a volume type."
    Public Const gstrMessageBox_TariffData_UnitBandAction As String = "Please select an action."
    Public Const gstrMessageBox_TariffData_UnitBandType As String = "Please select Type."
    Public Const gstrMessageBox_TariffData_UnitBandDataUnit As String = "Please select Data Unit."
    ''' <summary>
    ''' Ends with a space and no period, so appended text starts a new word.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBandNextNormalUBNameProperties As String = "Please create Normal UnitBands "
    ''' <summary>
    ''' Same shape as the Normal message, with Tiered in place of Normal.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBandNextTiredUBNameProperties As String = "Please create Tiered UnitBands "
    ''' <summary>
    ''' Msg1 and Msg2 name the two choices needed before next unit band names can be listed: a
    ''' volume type, then a normal or tiered unit band type.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_UnitBandPropertiesMsg1 As String = "Please select volume type to populate next uniband names."
    Public Const gstrMessageBox_TariffData_UnitBandPropertiesMsg2 As String = "Please select either normal/tiered unitband type to populate next uniband names."

    Public Const gstrMessageBox_TariffData_TariffName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffData_TariffDesc As String = "Please enter a description."
    Public Const gstrMessageBox_TariffData_TariffVolumeType As String = "Please select a volume type."
    Public Const gstrMessageBox_TariffData_TariffStepChargeType As String = "Please select a StepChargeType."
    Public Const gstrMessageBox_TariffData_TariffMinCharge As String = "Please enter a minimum charge."
    Public Const gstrMessageBox_TariffData_TariffMaxCharge As String = "Please enter a maximum charge."
    Public Const gstrMessageBox_TariffData_TariffTimeBandSwitch As String = "Please select a time band switch."
    ''' <summary>
    ''' Has no final period, unlike the prompts around it.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_TariffRefundPercentage As String = "Please select a refund percentage"
    Public Const gstrMessageBox_TariffData_BundleName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffData_BundleType As String = "Please select a type."
    Public Const gstrMessageBox_TariffData_BundleDesc As String = "Please enter a description."
    Public Const gstrMessageBox_TariffData_BundlePriority As String = "Please enter a priority."
    Public Const gstrMessageBox_TariffData_BundleBundleType As String = "Please select a bundle type."
    Public Const gstrMessageBox_TariffData_BundleAction As String = "Please select an action."
    Public Const gstrMessageBox_TariffData_BundleStartDate As String = "Please enter a start date."
    Public Const gstrMessageBox_TariffData_BundleEndDate As String = "Please enter an end date."
    ''' <summary>
    ''' INIT_BLOCK and MAX_BLOCK are quoted in their XML spelling, the text of
    ''' gstrXML_TariffData_BundleInitBlock and gstrXML_TariffData_BundleMaxBlock.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_BundleInitBlock As String = "Please enter an INIT_BLOCK."
    Public Const gstrMessageBox_TariffData_BundleMaxBlock As String = "Please enter a MAX_BLOCK ."
    ''' <summary>
    ''' States the range for INIT_BLOCK: greater than zero, which excludes both 0 and negatives.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_BundleInitBlock1 As String = "INIT_BLOCK should greater than zero."
    Public Const gstrMessageBox_TariffData_BundleMaxBlock1 As String = "MAX_BLOCK should greater than zero."

    ''' <summary>
    ''' Same text as gstrMessageBox_TariffData_TariffPlanStartDateEndDate and
    ''' gstrMessageBox_TariffConfiguration_VERSIONStartDateEndDate.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_BundleStartDateEndDate As String = "End date should be greater than start date."
    ''' <summary>
    ''' The four prompts follow the four MaxUsage names: Number, Data, Time and Currency.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_MaxUsageNumber As String = "Please enter a number."
    Public Const gstrMessageBox_TariffData_MaxUsageData As String = "Please enter a data."
    Public Const gstrMessageBox_TariffData_MaxUsageTime As String = "Please enter a time."
    Public Const gstrMessageBox_TariffData_MaxUsageCurrency As String = "Please enter a currency."
    ''' <summary>
    ''' Same text as gstrMessageBox_TariffConfiguration_ServiceName.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_ServiceService As String = "Please select a service."
    Public Const gstrMessageBox_TariffData_TariffPlanName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffData_TariffPlanDesc As String = "Please enter a description."
    Public Const gstrMessageBox_TariffData_TariffPlanType As String = "Please select a type."
    Public Const gstrMessageBox_TariffData_TariffPlanPriority As String = "Please enter a priority."
    Public Const gstrMessageBox_TariffData_TariffPlanStartDate As String = "Please enter a start date."
    Public Const gstrMessageBox_TariffData_TariffPlanEndDate As String = "Please enter an end date."

    Public Const gstrMessageBox_TariffData_TariffPlanStartDateEndDate As String = "End date should be greater than start date."
    Public Const gstrMessageBox_TariffData_TariffPlanInitBlock As String = "Please enter an INIT_BLOCK."
    Public Const gstrMessageBox_TariffData_TariffPlanMaxBlock As String = "Please enter a MAX_BLOCK."
    Public Const gstrMessageBox_TariffData_TariffPlanMinCharge As String = "Please enter a MinCharge."
    ''' <summary>
    ''' "usage count" follows the XML name UsageCount, while the label for that field reads Tariff
    ''' Class.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_TariffPlanUsageCount As String = "Please enter an usage count."
    Public Const gstrMessageBox_TariffData_AllowanceElementAllowanceElement As String = "Please enter an allowance element."
    Public Const gstrMessageBox_TariffData_ActionAction As String = "Please enter an action."
    Public Const gstrMessageBox_TariffData_RuleDataTariffPlan As String = "Please enter a tariff plan."
    Public Const gstrMessageBox_TariffData_RuleDataGroup As String = "Please enter a group."
    Public Const gstrMessageBox_TariffData_RuleDataAction As String = "Please enter an action."
    ''' <summary>
    ''' "UnitBand" is written without a space, as in the XML name.
    ''' </summary>
    Public Const gstrMessageBox_TariffData_RuleDataActionForUnitBand As String = "Please select UnitBand."
    Public Const gstrMessageBox_TariffData_RuleData_Value As String = "Please enter a value."
    Public Const gstrMessageBox_TariffData_RuleDataActionString As String = "Please enter string."
    Public Const gstrMessageBox_TariffData_RuleDataActionNumeric As String = "Please enter numeric values."


#End Region

#Region "TariffConfiguration"
    ''' <summary>
    ''' The TC_ codes cover VERSION, Service, Service Type, Charge Case, Data, Tariff Plan, Group,
    ''' Bundle and Rule List. Four of them reuse Service Configuration tails.
    ''' </summary>
    Public Const gstr_TariffConfiguration_CodeVERSION As String = "TC_VRSN"
    Public Const gstr_TariffConfiguration_CodeService As String = "TC_SVCE"
    Public Const gstr_TariffConfiguration_CodeServiceType As String = "TC_STPE"
    Public Const gstr_TariffConfiguration_CodeChargeCase As String = "TC_CCSE"
    Public Const gstr_TariffConfiguration_CodeData As String = "TC_DATA"
    Public Const gstr_TariffConfiguration_CodeTariffPlan As String = "TC_TPLN"
    ''' <summary>
    ''' The Group component name is TC_GroupComponent; the code and the component name share only
    ''' the TC_ prefix.
    ''' </summary>
    Public Const gstr_TariffConfiguration_CodeGroup As String = "TC_GRPE"
    ''' <summary>
    ''' TC_BNDL shares its tail with TD_BNDL.
    ''' </summary>
    Public Const gstr_TariffConfiguration_CodeBundle As String = "TC_BNDL"
    Public Const gstr_TariffConfiguration_CodeRuleList As String = "TC_RLST"
    ''' <summary>
    ''' Ends with a period, unlike gstr_TariffData_ServiceConfiguration. It and the next constant
    ''' label the two file names held under VERSION.
    ''' </summary>
    Public Const gstr_TariffConfiguration_Version_ServiceConfiguration As String = "ServiceConfiguration File Name."
    Public Const gstr_TariffConfiguration_Version_TariffData As String = "TariffData File Name."
    Public Const gstr_TariffConfiguration_TariffConfiguration As String = "Tariff Configuration."
    ''' <summary>
    ''' Upper case, the same text as gstrXML_TariffConfiguration_VERSION, unlike the mixed-case
    ''' labels around it.
    ''' </summary>
    Public Const gstr_TariffConfiguration_VERSION As String = "VERSION"
    Public Const gstr_TariffConfiguration_ServiceList As String = "Service List"
    Public Const gstr_TariffConfiguration_Service As String = "Service"
    Public Const gstr_TariffConfiguration_ServiceTypeList As String = "Service Type List"
    Public Const gstr_TariffConfiguration_ServiceType As String = "Service Type"
    ''' <summary>
    ''' gstrMessageBox_TariffConfiguration_ChargeCase_ChargeCaseList names this list as the parent
    ''' of Charge Case.
    ''' </summary>
    Public Const gstr_TariffConfiguration_ChargeCaseList As String = "Charge Case List"
    Public Const gstr_TariffConfiguration_GroupList As String = "Group List"
    Public Const gstr_TariffConfiguration_Group As String = "Group"

    Public Const gstr_TariffConfiguration_Bundle As String = "Bundle"

    Public Const gstr_TariffConfiguration_RuleList As String = "Rule List"
    ''' <summary>
    ''' The five rule kinds here have XML names without spaces. For example, "Service Rules" becomes
    ''' ServiceRules (gstrXML_TariffConfiguration_ServiceRules).
    ''' </summary>
    Public Const gstr_TariffConfiguration_ServiceRules As String = "Service Rules"
    Public Const gstr_TariffConfiguration_ServiceTypeRules As String = "Service Type Rules"
    Public Const gstr_TariffConfiguration_TariffPlanRules As String = "Tariff Plan Rules"
    Public Const gstr_TariffConfiguration_BundleRules As String = "Bundle Rules"
    ''' <summary>
    ''' Same text as gstr_TariffConfiguration_ChargCaseDataRules.
    ''' </summary>
    Public Const gstr_TariffConfiguration_ChargeCaseRules As String = "Charge Case Rules"
    Public Const gstr_TariffConfiguration_ChargeCase As String = "Charge Case"
    Public Const gstr_TariffConfiguration_Data As String = "Data"
    ''' <summary>
    ''' "Name", the same text as gstrTariffConfigurationChargeCaseName and the many XML Name
    ''' constants.
    ''' </summary>
    Public Const gstr_TariffConfiguration_DataElementName As String = "Name"
    Public Const gstr_TariffConfiguration_TariffPlanList As String = "Tariff Plan List"
    ''' <summary>
    ''' gstrMessageBox_TariffConfiguration_TariffPlan_TariffPlanList and
    ''' gstrMessageBox_TariffConfiguration_Bundle_TariffPlanList both name this label as the parent,
    ''' not "Tariff Plan List".
    ''' </summary>
    Public Const gstr_TariffConfiguration_TariffPlanBundleList As String = "Tariff Plan and Bundle List"
    Public Const gstr_TariffConfiguration_TariffPlan As String = "Tariff Plan"
    Public Const gstr_TariffConfiguration_ContextMenu As String = "Context Menu"
    Public Const gstr_TariffConfiguration_NewServiceList As String = "New Service List"
    Public Const gstr_TariffConfiguration_NewService As String = "New Service"
    Public Const gstr_TariffConfiguration_NewServiceType As String = "New Service Type"
    Public Const gstr_TariffConfiguration_NewChargeCase As String = "New Charge Case"
    Public Const gstr_TariffConfiguration_NewData As String = "New Data"
    Public Const gstr_TariffConfiguration_NewTariffPlan As String = "New Tariff Plan"
    Public Const gstr_TariffConfiguration_NewGroup As String = "New Group"
    Public Const gstr_TariffConfiguration_NewBundle As String = "New Bundle"
    ''' <summary>
    ''' "VERSION Properties" keeps VERSION in upper case.
    ''' </summary>
    Public Const gstr_TariffConfiguration_PropertiesVERSION As String = "VERSION Properties"
    Public Const gstr_TariffConfiguration_PropertiesService As String = "Service Properties"
    Public Const gstr_TariffConfiguration_PropertiesServiceType As String = "Service Type Properties"
    Public Const gstr_TariffConfiguration_PropertiesChargeCase As String = "Charge Case Properties"
    Public Const gstr_TariffConfiguration_PropertiesData As String = "Data Properties"
    Public Const gstr_TariffConfiguration_PropertiesTariffPlan As String = "Tariff Plan Properties"
    Public Const gstr_TariffConfiguration_PropertiesGroup As String = "Group Properties"
    ''' <summary>
    ''' Reads "Rule List Properties", while gstr_TariffConfiguration_PropertiesRuleList below reads
    ''' "RuleList Properties". The two texts are not equal.
    ''' </summary>
    Public Const gstr_TariffConfiguration_ProopertiesRuleList As String = "Rule List Properties"
    Public Const gstr_TariffConfiguration_PropertiesBundle As String = "Bundle Properties"
    Public Const gstr_TariffConfiguration_PropertiesRuleList As String = "RuleList Properties"

    Public Const gstr_TariffConfiguration_Delete As String = "Delete"
    Public Const gstr_TariffConfiguration_ExpandAll As String = "Expand All"
    Public Const gstr_TariffConfiguration_CollapseAll As String = "Collapse All"

    Public Const gstr_TariffConfiguration_ChargCaseDataRules As String = "Charge Case Rules"
    ''' <summary>
    ''' Roaming takes Yes/No, through gstr_TariffConfiguration_RoamingY and
    ''' gstr_TariffConfiguration_RoamingN.
    ''' </summary>
    Public Const gstr_TariffConfiguration_Roaming As String = "Roaming"
    Public Const gstr_TariffConfiguration_RoamingY As String = "Yes"
    Public Const gstr_TariffConfiguration_RoamingN As String = "No"
    ''' <summary>
    ''' SUBTYPE is upper case, while its values Prepaid and Postpaid are mixed case.
    ''' </summary>
    Public Const gstr_TariffConfiguration_SUBTYPE As String = "SUBTYPE"
    Public Const gstr_TariffConfiguration_PrepaidSUBTYPE As String = "Prepaid"
    Public Const gstr_TariffConfiguration_PostpaidSUBTYPE As String = "Postpaid"
    ''' <summary>
    ''' OPZS and DPZS share the three value constants below, which are named after both: Default, IN
    ''' and OUT.
    ''' </summary>
    Public Const gstr_TariffConfiguration_OPZS As String = "OPZS"
    Public Const gstr_TariffConfiguration_DPZS As String = "DPZS"
    ''' <summary>
    ''' Same text as gstrDefaultValue and gstrDefaultSCDir.
    ''' </summary>
    Public Const gstr_TariffConfiguration_OPZSDPZSDefault As String = "Default"
    Public Const gstr_TariffConfiguration_OPZSDPZSIN As String = "IN"
    Public Const gstr_TariffConfiguration_OPZSDPZSOUT As String = "OUT"
    Public Const gstr_TariffConfiguration_VLL_B As String = "VLL_B"
#Region "Rate XML Files"

    '#####XML Rate File Begin constants for xml start#######
    Public Const gstrXML_Rate_Begin As String = "Begin"
    ''' <summary>
    ''' "Continue" is also held by gstrXML_Generic_Continue, gstrXML_Continue_Continue and
    ''' gstrContinueMessageBoxName. Begin, End and Rate have several copies each as well. The folder
    ''' names under Data are written out separately in the paths at the end of this class.
    ''' </summary>
    Public Const gstrXML_Rate_Continue As String = "Continue"
    Public Const gstrXML_Rate_End As String = "End"
    Public Const gstrXML_Rate_Rate As String = "Rate"
    '######################XML for begin  ######################
    Public Const gstrXML_Begin_TitleSaveBeginXML As String = "Save the Begin xml"
    Public Const gstrXML_Generic_Begin As String = "Begin"
    Public Const gstrMessageBox_Begin_XMLSaved As String = "Begin xml is saved successfully."
    ''' <summary>
    ''' Same filter text as the other XML dialogs.
    ''' </summary>
    Public Const gstrXML_Begin_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_Begin_FilterIndex As Integer = 1
    Public Const gstrXML_Begin_OverwritePrompt As Boolean = True
    Public Const gstrXML_Begin_TitleSaveBeginDataXML As String = "Save the Begin Data xml"
    Public Const gstrXML_Begin_TitleExtn As String = "...."
    Public Const gstrXML_Begin_TitleOpen As String = "Open the Begin Data xml"
    ''' <summary>
    ''' DefaultExt is given without the leading period.
    ''' </summary>
    Public Const gstrXML_Begin_DefaultExt As String = "xml"
    Public Const gstrMessageBox_Begin_Information As String = "Information"
    'TAG NAME CONSTANTS
    Public Const gstrXML_Begin_Begin As String = "Begin"
    '#######################XML for continue  ########
    Public Const gstrXML_Continue_TitleSaveContinueXML As String = "Save the Continue xml"
    Public Const gstrXML_Generic_Continue As String = "Continue"
    Public Const gstrMessageBox_Continue_XMLSaved As String = "Continue xml is saved successfully."
    Public Const gstrXML_Continue_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_Continue_FilterIndex As Integer = 1
    Public Const gstrXML_Continue_OverwritePrompt As Boolean = True
    ''' <summary>
    ''' This title and gstrXML_Continue_TitleOpen end with a period, while the Begin and End titles
    ''' do not.
    ''' </summary>
    Public Const gstrXML_Continue_TitleSaveContinueDataXML As String = "Save the Continue Data xml."
    Public Const gstrXML_Continue_TitleExtn As String = "...."
    Public Const gstrXML_Continue_TitleOpen As String = "Open the Continue Data xml."
    ''' <summary>
    ''' As a FileDialog.DefaultExt, with AddExtension left at its default of True, a file name typed
    ''' without an extension gets ".xml" appended.
    ''' </summary>
    Public Const gstrXML_Continue_DefaultExt As String = "xml"
    Public Const gstrMessageBox_Continue_Information As String = "Information"
    'TAG NAME CONSTANTS
    Public Const gstrXML_Continue_Continue As String = "Continue"

    '############################For End##########################

    Public Const gstrXML_End_TitleSaveEndXML As String = "Save the End xml"
    Public Const gstrXML_Generic_End As String = "End"
    Public Const gstrMessageBox_End_XMLSaved As String = "End xml is saved successfully."
    Public Const gstrXML_End_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_End_FilterIndex As Integer = 1
    Public Const gstrXML_End_OverwritePrompt As Boolean = True
    Public Const gstrXML_End_TitleSaveEndDataXML As String = "Save the End Data xml"
    Public Const gstrXML_End_TitleExtn As String = "...."
    Public Const gstrXML_End_TitleOpen As String = "Open the End Data xml"
    Public Const gstrXML_End_DefaultExt As String = "xml"
    Public Const gstrMessageBox_End_Information As String = "Information"
    ''tag name constants
    Public Const gstrXML_End_End As String = "End"
    ''#########################XML for Rate###########################

    Public Const gstrXML_Rate_TitleSaveRateXML As String = "Save the Rate xml"
    Public Const gstrXML_Generic_Rate As String = "Rate"
    Public Const gstrMessageBox_Rate_XMLSaved As String = "Rate xml is saved successfully."
    Public Const gstrXML_Rate_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_Rate_FilterIndex As Integer = 1
    Public Const gstrXML_Rate_OverwritePrompt As Boolean = True
    ''' <summary>
    ''' The Rate save-data title ends with a period, while its open title does not.
    ''' </summary>
    Public Const gstrXML_Rate_TitleSaveRateDataXML As String = "Save the Rate Data xml."
    Public Const gstrXML_Rate_TitleExtn As String = "...."
    Public Const gstrXML_Rate_TitleOpen As String = "Open the Rate Data xml"
    Public Const gstrXML_Rate_DefaultExt As String = "xml"
    Public Const gstrMessageBox_Rate_Information As String = "Information"

    '############################################################################

#End Region

    ''' <summary>
    ''' Every TC_ component name ends in "Component", unlike the later Tariff Data names.
    ''' </summary>
    Public Const gstr_TariffConfiguration_VERSIONComponent As String = "TC_VERSIONComponent"
    Public Const gstr_TariffConfiguration_ServiceComponent As String = "TC_ServiceComponent"
    Public Const gstr_TariffConfiguration_ServiceTypeComponent As String = "TC_ServiceTypeComponent"
    Public Const gstr_TariffConfiguration_ChargeCaseComponent As String = "TC_ChargeCaseComponent"
    Public Const gstr_TariffConfiguration_DataComponent As String = "TC_DataComponent"
    Public Const gstr_TariffConfiguration_TariffPlanComponent As String = "TC_TariffPlanComponent"
    Public Const gstr_TariffConfiguration_GroupComponent As String = "TC_GroupComponent"
    Public Const gstr_TariffConfiguration_BundleComponent As String = "TC_BundleComponent"
    Public Const gstr_TariffConfiguration_RuleListComponent As String = "TC_RuleListComponent"

    '##############
    '#### IMAGES FOR TREE NODES    ####
    '##############
    Public Const gint_TariffConfiguration_ImageVERSION As Integer = 14
    ''' <summary>
    ''' The Tariff Configuration set reuses 6, 7, 9, 10, 15, 16, 19, 31, 34 and 42 from the other
    ''' sections, so those images are shared between trees.
    ''' </summary>
    Public Const gint_TariffConfiguration_ImageServiceList As Integer = 15
    Public Const gint_TariffConfiguration_ImageServiceTypeList As Integer = 34
    Public Const gint_TariffConfiguration_ImageService As Integer = 6
    Public Const gint_TariffConfiguration_ImageServiceType As Integer = 7
    ''' <summary>
    ''' Position 35 is used only here.
    ''' </summary>
    Public Const gint_TariffConfiguration_ImageChargeCaseList As Integer = 35
    Public Const gint_TariffConfiguration_ImageChargeCase As Integer = 9
    Public Const gint_TariffConfiguration_ImageData As Integer = 10
    Public Const gint_TariffConfiguration_ImageTariffPlanList As Integer = 31
    Public Const gint_TariffConfiguration_ImageTariffPlan As Integer = 19
    ''' <summary>
    ''' Positions 40 and 41 are used only in this set, for Group List and Group.
    ''' </summary>
    Public Const gint_TariffConfiguration_ImageGroupList As Integer = 40
    Public Const gint_TariffConfiguration_ImageGroup As Integer = 41
    Public Const gint_TariffConfiguration_ImageBundle As Integer = 42
    Public Const gint_TariffConfiguration_ImageRuleList As Integer = 16


    '##############################################
    '#MESSAGEBOX ERRORS INSERT/NEW NODE ERRORS (known as error1)
    '##############################################

    Public Const gstrMessageBox_TariffConfiguration_Service_ServiceList As String = "Service should be a child of Service List only."
    Public Const gstrMessageBox_TariffConfiguration_ServiceType_ServiceTypeList As String = "Service Type should be a child of Service Type List only."
    Public Const gstrMessageBox_TariffConfiguration_ChargeCase_ChargeCaseList As String = "Charge Case should be a child of Charge Case List only."
    Public Const gstrMessageBox_TariffConfiguration_Data_ChargeCase As String = "Data should be a child of Charge Case only."
    ''' <summary>
    ''' Tariff Plan and Bundle share one parent, the "Tariff Plan and Bundle List".
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_TariffPlan_TariffPlanList As String = "Tariff Plan should be a child of Tariff Plan and Bundle List only."
    Public Const gstrMessageBox_TariffConfiguration_Bundle_TariffPlanList As String = "Bundle should be a child of Tariff Plan and Bundle List only."

    '##############################################
    '#MESSAGEBOX ERRORS DELETE NODE ERRORS (known as error2)
    '##############################################

    Public Const gstrMessageBox_TariffConfiguration_TariffConfigurationDelete As String = "You cannot delete the Tariff Configuration."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONDelete As String = "You cannot delete the VERSION."
    Public Const gstrMessageBox_TariffConfiguration_ServiceListDelete As String = "You cannot delete the Service List."
    Public Const gstrMessageBox_TariffConfiguration_ServiceTypeListDelete As String = "You cannot delete the Service Type List."
    Public Const gstrMessageBox_TariffConfiguration_ChargeCaseListDelete As String = "You cannot delete the Charge Case List."
    Public Const gstrMessageBox_TariffConfiguration_DataDelete As String = "You cannot delete the Data."
    Public Const gstrMessageBox_TariffConfiguration_TariffPlanListDelete As String = "You cannot delete the Tariff Plan List."
    Public Const gstrMessageBox_TariffConfiguration_Information As String = "Information"
    Public Const gstrMessageBox_TariffConfiguration_GroupListDelete As String = "You cannot delete the GroupList."
    Public Const gstrMessageBox_TariffConfiguration_GroupDelete As String = "You cannot delete the Group."
    ''' <summary>
    ''' Although it sits among the delete messages, this one states a parent rule (Group under Group
    ''' List), in the same wording as the insert messages.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_Group_GroupList As String = "Group should be a child of Group List only."
    Public Const gstrMessageBox_TariffConfiguration_BundleDelete As String = "You cannot delete the Bundle."
    ''' <summary>
    ''' "RuleList" without a space, unlike the label gstr_TariffConfiguration_RuleList.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_RuleListDelete As String = "You cannot delete the RuleList."
    '##############################################
    '#MESSAGEBOX ERRORS MISSING PROPERTIES (known as error3)
    '##############################################

    Public Const gstrMessageBox_TariffConfiguration_MissingVERSIONProperties As String = "Please enter the VERSION Properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingServiceProperties As String = "Please enter the Service Properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingServiceTypeProperties As String = "Please enter the Service Type Properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingGroupProperties As String = "Please enter the Group Properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingChargeCaseProperties As String = "Please enter the Charge Case Properties."
    ''' <summary>
    ''' "properties" is lower case in this message and in the RuleList message, unlike the rest of
    ''' the block.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_MissingBundleProperties As String = "Please enter the Bundle properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingRuleListProperties As String = "Please enter the RuleList properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingDataProperties As String = "Please enter the Data Properties."
    Public Const gstrMessageBox_TariffConfiguration_MissingTariffPlanProperties As String = "Please enter the Tariff Plan Properties."
    ''' <summary>
    ''' The select and "only one" texts pair up as for Tariff Data rows: one tariff plan with one
    ''' tariff, or one bundle with one tariff.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_Select_TariffPlan As String = "Please select a tariff plan."
    Public Const gstrMessageBox_TariffConfiguration_Select_Tariff As String = "Please select a tariff."
    Public Const gstrMessageBox_TariffConfiguration_Select_Bundle As String = "Please select a bundle."
    Public Const gstrMessageBox_TariffConfiguration_One_TariffPlan_Tariff As String = "There should be only one tariff plan and tariff."
    Public Const gstrMessageBox_TariffConfiguration_One_Bundle_Tariff As String = "There should be only one bundle and tariff."

    '##############################################
    '#XML FILE GUI OPERATION TariffConfiguration
    '##############################################

    Public Const gstrXML_TariffConfiguration_DefaultExt As String = "xml"
    Public Const gstrXML_TariffConfiguration_Filter As String = "XML files (*.xml)|*.xml"
    Public Const gstrXML_TariffConfiguration_FilterIndex As Integer = 1
    Public Const gstrXML_TariffConfiguration_OverwritePrompt As Boolean = True
    Public Const gstrXML_TariffConfiguration_TitleSaveTariffConfigurationXML As String = "Save the Tariff Configuration xml"
    Public Const gstrXML_TariffConfiguration_TitleExtn As String = "...."
    Public Const gstrXML_TariffConfiguration_TitleOpen As String = "Open the Tariff Configuration xml"

    '##############Opening data from the Xml document ####################
    Public Const gstrXML_TariffConfiguration_TariffConfiguration As String = "TariffConfiguration"
    ''' <summary>
    ''' The VERSION element is upper case while its VersionId name is mixed case; each must match
    ''' the file exactly.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_VERSION As String = "VERSION"
    ''' <summary>
    ''' Mixed-case VersionId inside the upper-case VERSION element.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_VERSIONId As String = "VersionId"
    Public Const gstrXML_TariffConfiguration_VERSIONName As String = "Name"
    ''' <summary>
    ''' Same name as the Service Configuration root and
    ''' gstrXML_TariffData_TariffDataServiceConfiguration. Here it names a child of VERSION.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_VERSIONServiceConfiguration As String = "ServiceConfiguration"
    Public Const gstrXML_TariffConfiguration_VERSIONOperatorCode As String = "OperatorCode"
    ''' <summary>
    ''' Same name as the Tariff Data root element, so a name test alone does not say whether this is
    ''' a file root or a VERSION child.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_VERSIONTariffData As String = "TariffData"
    Public Const gstrXML_TariffConfiguration_VERSIONOperator As String = "Operator"
    Public Const gstrXML_TariffConfiguration_VERSIONStartDate As String = "StartDate"
    Public Const gstrXML_TariffConfiguration_VERSIONEndDate As String = "EndDate"
    ''' <summary>
    ''' State takes Active or DeActive (gstr_TariffConfiguration_VERSIONStateA and
    ''' gstr_TariffConfiguration_VERSIONStateD).
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_VERSIONState As String = "State"
    Public Const gstrXML_TariffConfiguration_VERSIONDescription As String = "Description"
    Public Const gstrXML_TariffConfiguration_ServiceList As String = "ServiceList"
    Public Const gstrXML_TariffConfiguration_Service As String = "Service"
    Public Const gstrXML_TariffConfiguration_ServiceName As String = "Name"
    Public Const gstrXML_TariffConfiguration_ServiceTypeList As String = "ServiceTypeList"
    Public Const gstrXML_TariffConfiguration_ServiceType As String = "ServiceType"
    Public Const gstrXML_TariffConfiguration_ServiceTypeName As String = "Name"
    Public Const gstrXML_TariffConfiguration_ChargeCaseList As String = "ChargeCaseList"
    Public Const gstrXML_TariffConfiguration_ChargeCase As String = "ChargeCase"
    ''' <summary>
    ''' Upper-case DATA, while the service configuration file uses "Data"
    ''' (gstrXML_ServiceConfiguration_Data). XML names are case-sensitive, so these are different
    ''' elements.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_Data As String = "DATA"
    ''' <summary>
    ''' TariffClass is the Tariff Data label "Tariff Class" without the space.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_DataTariffClass As String = "TariffClass"
    Public Const gstrXML_TariffConfiguration_DataServiceGroup As String = "ServiceGroup"
    Public Const gstrXML_TariffConfiguration_TariffPlanList As String = "TariffPlanList"
    Public Const gstrXML_TariffConfiguration_TariffPlan As String = "TariffPlan"
    Public Const gstrXML_TariffConfiguration_TariffPlanName As String = "Name"
    ''' <summary>
    ''' "Tariff" also names the child of a bundle (gstrXML_TariffConfiguration_BundleTariff).
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_TariffPlanTariff As String = "Tariff"
    Public Const gstrXML_TariffConfiguration_GroupList As String = "GroupList"
    Public Const gstrXML_TariffConfiguration_Group As String = "Group"
    Public Const gstrXML_TariffConfiguration_GroupName As String = "Name"
    Public Const gstrXML_TariffConfiguration_Bundle As String = "Bundle"

    Public Const gstrXML_TariffConfiguration_RuleList As String = "RuleList"
    Public Const gstrXML_TariffConfiguration_ServiceRules As String = "ServiceRules"
    Public Const gstrXML_TariffConfiguration_ServiceTypeRules As String = "ServiceTypeRules"
    Public Const gstrXML_TariffConfiguration_TariffPlanRules As String = "TariffPlanRules"
    Public Const gstrXML_TariffConfiguration_BundleRules As String = "BundleRules"
    Public Const gstrXML_TariffConfiguration_ChargeCaseRules As String = "ChargeCaseRules"
    Public Const gstrXML_TariffConfiguration_BundleName As String = "Name"
    Public Const gstrXML_TariffConfiguration_BundleTariff As String = "Tariff"
    ''' <summary>
    ''' Same text as gstrXML_TariffData_RuleID.
    ''' </summary>
    Public Const gstrXML_TariffConfiguration_RuleListId As String = "Id"

    '##############Setting the default values for the node Attributes ####################
    Public Const gstr_TariffConfiguration_VERSIONNameDefault As String = ""
    ''' <summary>
    ''' The default id is "0", the value the gstrMessageBox_TariffConfiguration_VERSIONId text tells
    ''' the user not to give. A new VERSION node therefore starts with an id the user has to change.
    ''' </summary>
    Public Const gstr_TariffConfiguration_VERSIONVersionIdDefault As String = "0"
    ''' <summary>
    ''' These defaults are the labels "Service Configuration" and "Tariff Data", not file names. The
    ''' default file names are gstrServiceConfigurationFileNameDefault and
    ''' gstrTariffDataFileNameDefault.
    ''' </summary>
    Public Const gstr_TariffConfiguration_VERSIONServiceConfigurationDefault As String = "Service Configuration"
    Public Const gstr_TariffConfiguration_VERSIONOperatorCodeDefault As String = ""
    Public Const gstr_TariffConfiguration_VERSIONTariffDataDefault As String = "Tariff Data"
    Public Const gstr_TariffConfiguration_VERSIONOperatorDefault As String = ""
    Public Const gstr_TariffConfiguration_VERSIONStartDateDefault As String = ""
    Public Const gstr_TariffConfiguration_VERSIONEndDateDefault As String = ""
    Public Const gstr_TariffConfiguration_VERSIONStateDefault As String = ""
    ''' <summary>
    ''' Same text as gstrRowIsActive and gstrRowIsDeActive. The capital A in DeActive is part of the
    ''' value.
    ''' </summary>
    Public Const gstr_TariffConfiguration_VERSIONStateA As String = "Active"
    Public Const gstr_TariffConfiguration_VERSIONStateD As String = "DeActive"
    Public Const gstr_TariffConfiguration_VERSIONDescriptionDefault As String = ""
    Public Const gstr_TariffConfiguration_ServiceNameDefault As String = ""
    Public Const gstr_TariffConfiguration_ServiceTypeNameDefault As String = ""
    Public Const gstr_TariffConfiguration_ChargeCaseNameDefault As String = ""
    Public Const gstr_TariffConfiguration_DataNameDefault As String = ""
    Public Const gstr_TariffConfiguration_TariffPlanNameDefault As String = ""
    Public Const gstr_TariffConfiguration_TariffPlanTariffDefault As String = ""
    Public Const gstr_TariffConfiguration_GroupNameDefault As String = ""

    ''' <summary>
    ''' Visual Basic identifiers ignore case, so the lower-case start changes nothing for callers. A
    ''' second name differing only in case would be a duplicate declaration.
    ''' </summary>
    Public Const gstr_tariffConfiguration_BundleNameDefault As String = ""
    Public Const gstr_TariffConfiguration_BundleTariffDefault As String = ""

    '##############################################
    '#MESSAGEBOX REQUIRED ERRORS (known as error4)
    '##############################################

    Public Const gstrMessageBox_TariffConfiguration_VERSIONName As String = "Please enter a name."
    ''' <summary>
    ''' Rules out 0 as a VersionId. gstrTCVersionPropertiesErrorMsg3 also rules out negatives and
    ''' gstrTCVersionPropertiesErrorMsg1 non-numeric text, which leaves positive numbers.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_VERSIONId As String = "You can not give 0 in versionid,Please enter a versionid."
    ''' <summary>
    ''' Lower-case "service" here, while gstrMessageBox_TariffData_TariffDataServiceConfiguration
    ''' writes "Service". The two texts are not equal.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_VERSIONServiceConfiguration As String = "Please select a service configuration XML."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONOperatorCode As String = "Please enter an operator code."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONTariffData As String = "Please select a Tariff Data XML."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONOperator As String = "Please enter an operator."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONStartDate As String = "Please enter a start date."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONEndDate As String = "Please enter an end date."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONStartDateEndDate As String = "End date should be greater than start date."
    ''' <summary>
    ''' The state is chosen from Active and DeActive.
    ''' </summary>
    Public Const gstrMessageBox_TariffConfiguration_VERSIONState As String = "Please select a state."
    Public Const gstrMessageBox_TariffConfiguration_VERSIONDescription As String = "Please enter a description."
    Public Const gstrMessageBox_TariffConfiguration_ServiceName As String = "Please select a service."
    Public Const gstrMessageBox_TariffConfiguration_ServiceTypeName As String = "Please select a service type."
    Public Const gstrMessageBox_TariffConfiguration_ChargeCaseName As String = "Please enter a charge case value."
    Public Const gstrMessageBox_TariffConfiguration_DataName As String = "Please enter a data value."
    Public Const gstrMessageBox_TariffConfiguration_TariffPlanName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffConfiguration_TariffPlanTariff As String = "Please enter a tariff."
    Public Const gstrMessageBox_TariffConfiguration_GroupName As String = "Please enter a name."
    Public Const gstrMessageBox_TariffConfiguration_RuleListId As String = "Please select an Id."
#End Region

#Region "Rating"
    'FTP Variables
    Public gstrFTPHost, gstrLogin, gstrPassword, gstrPort As String

    ''' <summary>
    ''' The switches pair -h with the host, -s with the port, -u with the user and -p with the
    ''' password; -p is the password, not the port. The four FTP fields declared just above are
    ''' instance members, unlike the rest of this class, so each instance keeps its own copy and
    ''' each starts as Nothing.
    ''' </summary>
    Public Const gstrMISC_COMMAND_LINE_API_SERVER As String = "-h"
    Public Const gstrMISC_COMMAND_LINE_API_PORT As String = "-s"
    Public Const gstrMISC_COMMAND_LINE_API_USER As String = "-u"
    Public Const gstrMISC_COMMAND_LINE_API_PASSWORD As String = "-p"
    ''' <summary>
    ''' Like the four switches above, each of these is a single dash and one lower-case letter.
    ''' </summary>
    Public Const gstrMISC_COMMAND_LINE_API_NO_SERVICE As String = "-e"
    Public Const gstrMISC_COMMAND_LINE_API_NO_SERVERSITE As String = "-t"
    ''' <summary>
    ''' Held as a Long; the value is the number 1, not text.
    ''' </summary>
    Public Const gstrSETTING_SERVER_SITE As Long = 1
    ''' <summary>
    ''' Windows file names ignore case, so the upper-case ".EXE" names the same file as ".exe".
    ''' </summary>
    Public Const gstrAPP_RATINGPRO_API_SERVER_EXE As String = "RatingProServer.EXE"
    ''' <summary>
    ''' Same as gstrAPP_RATINGPRO_API_SERVER_EXE without ".EXE", the form in which
    ''' System.Diagnostics.Process reports ProcessName.
    ''' </summary>
    Public Const gstrAPP_RATINGPRO_API_SERVER As String = "RatingProServer"
    ''' <summary>
    ''' "localhost" resolves to the loopback address of the local machine.
    ''' </summary>
    Public Const gstrSETTING_LOCAL_HOST As String = "localhost"
    ''' <summary>
    ''' Held as text; a numeric port has to be parsed from it, e.g. CInt gives 5001.
    ''' </summary>
    Public Const glngSETTING_SOCKET_SERVER_PORT As String = "5001"

    ''' <summary>
    ''' These are setting names, not values. The "_0" suffix is part of each name.
    ''' </summary>
    Public Const gstrSETTING_INSS_SERVER_SERVER As String = "CCMSHost"
    Public Const gstrSETTING_INSS_SERVER_PORT As String = "CCMSPort"
    Public Const gstrSETTING_INSS_SERVER_USER As String = "UID_0"
    Public Const gstrSETTING_INSS_SERVER_PASSWORD As String = "PWD_0"

    '##############################################
    '#XML FILE CMD FOR RATING (known as error1)
    '##############################################
    Public Const gstrXML_CMDXXXXXX As String = "CMDXXXXXX"
    ''' <summary>
    ''' Same element names as the literal fragments gstrREQCMDStart through gstrParametersREQEnd,
    ''' but spelled separately. XML names are case-sensitive, and renaming one copy leaves the other
    ''' unchanged.
    ''' </summary>
    Public Const gstrXML_API_USER_ID As String = "USER"
    Public Const gstrXML_API_COMMAND As String = "CMD"
    Public Const gstrXML_API_REQUEST As String = "REQ"
    Public Const gstrXML_API_PARAMETERS As String = "PARAMETERS"
    '##############################################
    '#XML FILE TAGS FOR FTP
    '##############################################
    Public Const gstrXML_API_FTP_FILE As String = "TARIFFCONFIG"

    'FTP Transfer mode
    Public Const TRANSFER_TYPE_ASCII As Integer = 1

    ''' <summary>
    ''' Same text as gstrError.
    ''' </summary>
    Public Const gstrXML_API_ERROR As String = "ERROR"

#Region "XML FILE Rate FOR Rating (known as error1)"
    '########################Xml tags for rate  ########################
    Public Const gstrXML_API_RATE_SERVICE As String = "Service"
    ''' <summary>
    ''' "ServiceType", the same text as gstrXML_ServiceConfiguration_ServiceType.
    ''' </summary>
    Public Const gstrXML_API_RATE_SERVICE_TYPE As String = "ServiceType"
    ''' <summary>
    ''' "Operator" is also the text of gstrXML_TariffConfiguration_VERSIONOperator and
    ''' gstrFrmRatingOperator.
    ''' </summary>
    Public Const gstrXML_API_RATE_OPERATOR As String = "Operator"
    ''' <summary>
    ''' SessionId is spelled identically here, in gstrXML_Begin_SessionID and in
    ''' gstrXML_API_CONTINUE_SESSIONID. XML names are case-sensitive, so the three must keep the
    ''' same spelling to name the same element.
    ''' </summary>
    Public Const gstrXML_API_RATE_SESSIONID As String = "SessionId"
    ''' <summary>
    ''' "Time" is also the MaxUsage name gstrXML_TariffData_MaxUsageTime and the caption
    ''' gstrFrmRatingTime.
    ''' </summary>
    Public Const gstrXML_API_RATE_TIME As String = "Time"
    ''' <summary>
    ''' "TariffPlan" is also the text of gstrXML_TariffData_TariffPlan and
    ''' gstr_TariffDataTariffPlan.
    ''' </summary>
    Public Const gstrXML_API_RATE_TARIFFPLAN As String = "TariffPlan"
    ''' <summary>
    ''' The constant named VOLUMEUSED holds the element name "Volume".
    ''' </summary>
    Public Const gstrXML_API_RATE_VOLUMEUSED As String = "Volume"
    ''' <summary>
    ''' "Credit" also equals gstrRuleConfigurationParameterCredit and the action value
    ''' gstr_TariffData_BundleActionCredit.
    ''' </summary>
    Public Const gstrXML_API_BEGIN_CREDIT As String = "Credit"
    Public Const gstrXML_Begin_SessionID As String = "SessionId"
    ''' <summary>
    ''' With gstrXML_MESSAGE, this forms the first two steps of gstrXmlpath ("RSP/MSG/ROW").
    ''' </summary>
    Public Const gstrXML_RESPONSE As String = "RSP"
    ''' <summary>
    ''' No As clause; the constant takes the type of its value, String.
    ''' </summary>
    Public Const gstrXML_BEGIN_RESPONSE_ADDITIONAL = "ADDITIONAL"
    Public Const gstrXML_MESSAGE As String = "MSG"

    Public Const gstrXML_API_CONTINUE_SESSIONID As String = "SessionId"


#End Region
#End Region

    '############################################################################
    '############################################################################
#Region "Node Text Defaults"

    '----------------------------------------------------------------------------
    '  Constants for ServiceConfiguration
    '-----------------------------------------------------------------------------
    Public Const gstr_ServiceConfiguration_ServiceNodeTextDefault As String = "Service"
    ''' <summary>
    ''' The node-text defaults repeat the labels above; this one equals
    ''' gstr_ServiceConfiguration_ServiceType. gstrMessageBox_Generic_PropertiesDefaultNodeText says
    ''' a node may not keep such a name.
    ''' </summary>
    Public Const gstr_ServiceConfiguration_ServiceTypeNodeTextDefault As String = "Service Type"
    Public Const gstr_ServiceConfiguration_RuleNodeTextDefault As String = "Rule"
    Public Const gstr_ServiceConfiguration_ConditionNodeTextDefault As String = "Condition"
    Public Const gstr_ServiceConfiguration_DataNodeTextDefault As String = "Data"
    Public Const gstr_ServiceConfiguration_ElementNodeTextDefault As String = "Element"

    '-----------------------------------------------------------------------------

    '----------------------------------------------------------------------------
    '  Constants for TariffData
    '-----------------------------------------------------------------------------
    Public Const gstr_TariffData_TimeBandNodeTextDefault As String = "Time Band"
    Public Const gstr_TariffData_UnitBandNodeTextDefault As String = "Unit Band"
    Public Const gstr_TariffData_TariffNodeTextDefault As String = "Tariff"
    Public Const gstr_TariffData_TariffMapNodeTextDefault As String = "Tariff Map"
    Public Const gstr_TariffData_RowNodeTextDefault As String = "Row"
    Public Const gstr_TariffData_BundleNodeTextDefault As String = "Bundle"
    Public Const gstr_TariffData_TariffPlanNodeTextDefault As String = "Tariff Plan"
    Public Const gstr_TariffData_RuleNodeTextDefault As String = "Rule"
    ''' <summary>
    ''' "Rule Data" also equals gstrMenuRuleData and gstr_TariffData_RuleData.
    ''' </summary>
    Public Const gstr_TariffData_RuleDataNodeTextDefault As String = "Rule Data"

    '-----------------------------------------------------------------------------

    '----------------------------------------------------------------------------
    '  Constants for TariffConfiguration
    '-----------------------------------------------------------------------------
    Public Const gstr_TariffConfiguration_ServiceNodeTextDefault As String = "Service"
    Public Const gstr_TariffConfiguration_ServiceTypeNodeTextDefault As String = "Service Type"
    Public Const gstr_TariffConfiguration_GroupNodeTextDefault As String = "Group"
    Public Const gstr_TariffConfiguration_ChargeCaseNodeTextDefault As String = "Charge Case"
    Public Const gstr_TariffConfiguration_DataNodeTextDefault As String = "Data"
    Public Const gstr_TariffConfiguration_TariffPlanNodeTextDefault As String = "Tariff Plan"
    Public Const gstr_TariffConfiguration_BundleNodeTextDefault As String = "Bundle"
    '-----------------------------------------------------------------------------

    '----------------------------------------------------------------------------
    '  Constants for Properties.
    '-----------------------------------------------------------------------------
    Public Const gstrMessageBox_Generic_PropertiesDefaultNodeText As String = "You can not give default node name."
    ''' <summary>
    ''' A 16-character limit. "TariffPlanWinter" has 16 characters and fits; "TariffPlanWinter1" has
    ''' 17 and exceeds it.
    ''' </summary>
    Public Const gstrMessageBox_Generic_PropertiesExceedTextLength As String = "The name should not exceed 16 characters."
    ''' <summary>
    ''' Under this rule a name such as "Peak Hours" fails, while "PeakHours" passes.
    ''' </summary>
    Public Const gstrMessageBox_Generic_PropertiesTextBlankSpaces As String = "The name should not allow blank spaces."
    '-----------------------------------------------------------------------------

    '----------------------------------------------------------------------------
    '  Constant for searching.
    '-----------------------------------------------------------------------------
    Public Const gstrSearchingText As String = " - Searching string..........."
    '----------------------------------------------------------------------------
    'Const for Append
    Public Const gstrConstantMatchCreterion As String = "Prefix"
    '----------------------------------------------------------------------------
    '  Constant Files
    '-----------------------------------------------------------------------------
    Public Const gstrServiceConfigurationFileNameDefault As String = "ServiceConfiguration.xml"
    ''' <summary>
    ''' Example of joining to a data folder: gstr_Data_ApplicationDirectory &amp; "\" &amp;
    ''' gstrTariffDataFileNameDefault gives "&lt;exe folder&gt;\Data\TariffData.xml".
    ''' </summary>
    Public Const gstrTariffDataFileNameDefault As String = "TariffData.xml"
    ''' <summary>
    ''' The three default file names are the three root element names (ServiceConfiguration,
    ''' TariffData, TariffConfiguration) with ".xml" added.
    ''' </summary>
    Public Const gstrTariffConfigurationFileNameDefault As String = "TariffConfiguration.xml"
    Public Const gstrTariffConfigurationChargeCaseName As String = "Name"

    '-----------------------------------------------------------------------------
    'Const for file and directory
    Public Const gstrDirectoryLength As Integer = 3
    Public Const gstrDefaultValue As String = "Default"
    Public Const gstrConfigFilesDir As String = "ConfigFiles"
    ''' <summary>
    ''' Same text as gstrDefaultValue and gstr_TariffConfiguration_OPZSDPZSDefault.
    ''' </summary>
    Public Const gstrDefaultSCDir As String = "Default"
    Public Const gstrUserInfoSCDir As String = "UserInfo"
    ''' <summary>
    ''' The four config file names here are joined into full paths by the
    ''' gstr_ConfigFiles_..._FilePath fields at the end of this class.
    ''' </summary>
    Public Const gstrElementListFile As String = "ElementList.xml"
    Public Const gstrChargeCaseDataFile As String = "ChargeCaseData.xml"
    Public Const gstrServiceListFile As String = "ServiceList.xml"
    Public Const gstrServiceTypesFile As String = "ServiceTypes.xml"
    '-----------------------------------------------------------------------------
    Public Const gstrSearchString As String = "Searching string..."
#End Region

#Region "Validation Messages"
    '-----------------------------------------------------------------------------
    'Constants for the CheckRoleForLogin 
    Public Const gstrSytevanRole As String = "support"
    ''' <summary>
    ''' Role names are lower case, as is gstrSytevanRole. Under Binary comparison "Operator" does
    ''' not equal "operator".
    ''' </summary>
    Public Const gstrOperatorRole As String = "operator"
    Public Const gstrMarketingRole As String = "marketing"
    ''' <summary>
    ''' "offline" is lower case, like the other roles. gstrWorkOfflineConfirmMessage and
    ''' gstrUserFailedToWorkOffLine1 are the texts about working offline.
    ''' </summary>
    Public Const gstrOfflineRole As String = "offline"

    ''' <summary>
    ''' The numbered property messages set an order: parent properties first, such as Service before
    ''' Element and Service Type before Data.
    ''' </summary>
    Public Const gstrErrorMessageProperties1 As String = "Please give properties of Service before giving properties of Element."
    Public Const gstrErrorMessageProperties2 As String = "Please give properties of Service Type before giving properties of Element."
    Public Const gstrErrorMessageProperties3 As String = "Please give properties of Service before giving properties of Data."
    Public Const gstrErrorMessageProperties4 As String = "Please give properties of Service Type before giving properties of Data."
    ''' <summary>
    ''' Same text as gstrErrorMessageProperties24; two constants hold the same sentence.
    ''' </summary>
    Public Const gstrErrorMessageProperties5 As String = "This name property is used in TariffData."
    Public Const gstrErrorMessageProperties6 As String = "This name property is used in Tariff."
    Public Const gstrErrorMessageProperties7 As String = "You can not change name property."
    Public Const gstrErrorMessageProperties8 As String = "This name property is used in TariffConfiguration."
    Public Const gstrErrorMessageProperties9 As String = "Please give properties of Tariff before giving properties of Row."
    Public Const gstrErrorMessageProperties10 As String = "You can not change this Service name, as properties of child nodes are associated with it."
    Public Const gstrErrorMessageProperties11 As String = "Please give the properties of Service before giving properties of ServiceType."
    Public Const gstrErrorMessageProperties12 As String = "Please give the properties of Service Type before giving properties of ChargeCase."
    ''' <summary>
    ''' Uses "enter" where the neighbouring messages use "give".
    ''' </summary>
    Public Const gstrErrorMessageProperties13 As String = "Please enter properties of Group before entering properties of Charge Case."
    Public Const gstrErrorMessageProperties14 As String = "Please give the properties of Service Type before giving properties of Data."
    Public Const gstrErrorMessageProperties15 As String = "Please give the properties of Group before giving properties of Tariff Plan."
    Public Const gstrErrorMessageProperties16 As String = "Please give the properties of Service Type before giving properties of Tariff Plan."
    Public Const gstrErrorMessageProperties17 As String = "Please give the properties of Service before giving properties of Tariff Plan."


    Public Const gstrErrorMessageProperties18 As String = "Please give the properties of Service Type before giving properties of Group."
    Public Const gstrErrorMessageProperties19 As String = "Please give the properties of Service before giving properties of Group."
    Public Const gstrErrorMessageProperties20 As String = "Please give the properties of Group before giving properties of Bundle."
    Public Const gstrErrorMessageProperties21 As String = "Please give the properties of Service Type before giving properties of Bundle."
    Public Const gstrErrorMessageProperties22 As String = "Please give the properties of Service before giving properties of Bundle."
    Public Const gstrErrorMessageProperties23 As String = "Please give properties of Rule before giving properties of Condition."
    Public Const gstrErrorMessageProperties24 As String = "This name property is used in TariffData."
    Public Const gstrErrorMessageProperties25 As String = "You can not change param property."
    Public Const gstrErrorMessageProperties26 As String = "Please give properties of Rule before giving properties of Action."

    ''' <summary>
    ''' Pairs with gstrErrorMessageProperties10, which covers the Service name instead of the
    ''' Service type.
    ''' </summary>
    Public Const gstrErrorMessageProperties27 As String = "You can not change this Service type, as properties of child nodes are associated with it."
    '-----------------------------------------------------------------------------------------
    'Errormessage for the Delete of Tree Nodes.
    'Error message for the Delete Tree Node
    Public Const gstrErrorMessage1 As String = "You have not selected a node in Service Configuration to Delete !!!"
    ''' <summary>
    ''' The three texts differ only in the tree they name.
    ''' </summary>
    Public Const gstrErrorMessage2 As String = "You have not selected a node in Tariff Data to Delete !!!"
    Public Const gstrErrorMessage3 As String = "You have not selected a node in Tariff Configuration to Delete !!!"
    Public Const gstrErrorMessage4 As String = "This node properties are used in TariffConfiguration."
    Public Const gstrErrorMessage5 As String = "You can not delete this node."
    Public Const gstrErrorMessage6 As String = "This node properties are used in TariffData."
    Public Const gstrErrorMessage7 As String = "Error occured while deleting node."
    Public Const gstrErrorMessage8 As String = "This Unit Band is used as Next UB Name in one of the Unit Band node."

    '-----------------------------------------------------------------------------------------
    'Rating Server Connections

    Public Const gstrRatingServerConnection As String = "Rating Server Connection"
    ''' <summary>
    ''' The validation messages are numbered 1 to 8 but declared with 8 before 6 and 7. Callers
    ''' reach them by name, so the declaration order has no effect.
    ''' </summary>
    Public Const gstrRatingServerValidationMessage1 As String = "Please enter host."
    Public Const gstrInvalidHostId As String = "Invalid Host Id."
    Public Const gstrRatingServerValidationMessage2 As String = "Please enter port."
    Public Const gstrRatingServerValidationMessage3 As String = "Invalid port number."
    Public Const gstrRatingServerValidationMessage4 As String = "Please enter user."
    Public Const gstrRatingServerValidationMessage5 As String = "Please enter password."
    Public Const gstrRatingServerValidationMessage8 As String = "Please select file protocol."

    Public Const gstrRatingServerValidationMessage6 As String = "Login failed to Rating server."
    Public Const gstrRatingServerWorkingOffLine As String = "You are working Offline or server disconnected."
    Public Const gstrRatingServerValidationMessage7 As String = "Please enter the Login."
    'FindForm Validation

    Public Const gstrFindValidationMessage1 As String = "Please enter text to search."
    Public Const gstrFindValidationMessage2 As String = "Can not find the string."

    'FTP for ServiceConfiguration
    Public Const gstrDirectoryPathErrorMessage1 As String = "This directory already exists. Please change the destination directory."
    ''' <summary>
    ''' Same text as gstrFTPAdminErrorMsg8.
    ''' </summary>
    Public Const gstrDirectoryPathErrorMessage2 As String = "Please select directory for source path."
    ''' <summary>
    ''' gstrFTPAdminErrorMsg9 has the same words with a final period, so the two do not compare
    ''' equal.
    ''' </summary>
    Public Const gstrDirectoryPathErrorMessage3 As String = "Select Directory for FTP"
    Public Const gstrDirectoryPathErrorMessage4 As String = "Destination path to FTP"
    ''' <summary>
    ''' Same text as gstrFTPAdminErrorMsg10.
    ''' </summary>
    Public Const gstrDirectoryPathErrorMessage5 As String = "Please type destination path."
    ''' <summary>
    ''' Ends with ": " so a path can follow directly.
    ''' </summary>
    Public Const gstrFTPSuccessMessage As String = "File transfered successfully in the given path: "
    ''' <summary>
    ''' Ends with a space, so a file name can follow directly.
    ''' </summary>
    Public Const gstrUnableToCopy1 As String = "Unable to copy "
    ''' <summary>
    ''' Joined around a file name as "Unable to copy " &amp; name &amp; "to FTP server. ". This
    ''' piece has no leading space, so the inserted text has to end with one. Otherwise the words
    ''' run together: "Unable to copy a.xmlto FTP server. ".
    ''' </summary>
    Public Const gstrUnableToCopy2 As String = "to FTP server. "
    Public Const gstrErrorTransferingFile As String = "Error transfering file"
    Public Const gstrCouldNotDisconnect As String = "Could not disconnect."
    ''' <summary>
    ''' Same text as gstrFTPMsg3, and gstrCouldNotDisconnect equals gstrFTPMsg4. They are separate
    ''' constants, so changing one does not change the other.
    ''' </summary>
    Public Const gstrErrorDisconnect As String = "Error disconnecting from "
    ''' <summary>
    ''' No As clause; the constant takes the type of its value, String.
    ''' </summary>
    Public Const gstrCancelControlTag = "Cancel"

    'condition constants
    Public Const gstrConditionPropertiesErrorMessage1 As String = "Param can not be ""Action"""
    ''' <summary>
    ''' An XML name cannot start with a digit or contain a space, so values such as "1st" or "my
    ''' param" fall under this message.
    ''' </summary>
    Public Const gstrConditionPropertiesErrorMessage2 As String = "Param is an invalid xml name."
    Public Const gstrConditionPropertiesErrorMessage3 As String = "There is already a node Condition with this Param."
    ''' <summary>
    ''' Absolute XPath from the document root. XPath names are case-sensitive, so this path follows
    ''' the exact spelling of gstrXML_ServiceConfiguration_ServiceConfiguration and
    ''' gstrXML_ServiceConfiguration_ChargeCase.
    ''' </summary>
    Public Const gstrXpathTagQuery As String = "/ServiceConfiguration/ChargeCase"

    'Data constants
    Public Const gstrDataPropertiesMessage1 As String = "Name is an invalid xml name."
    Public Const gstrDataPropertiesMessage2 As String = "There is already a Data with this name."

    'ElementList constants
    Public Const gstrElementListXpathTagQuery As String = "/ServiceConfiguration/ElementList"
    'element constants
    Public Const gstrElementPropertiesMessage1 As String = "Name is an invalid xml name."
    Public Const gstrElementPropertiesMessage2 As String = "There is already an Element with this name."

    'rule constants
    Public Const gstrRulePropertiesMessage1 As String = "There is already a Rule with this name."

    'servicelist constants
    Public Const gstrServiceListXpathQuery As String = "/ServiceConfiguration/ServiceList"

    'service constants
    Public Const gstrServicePropertiesMessage1 As String = "There is already a Service with this name."

    'servicetypes constants
    Public Const gstrServiceTypeXpathQuery As String = "/ServiceConfiguration"
    ''' <summary>
    ''' Appended to gstrServiceTypeXpathQuery it gives "/ServiceConfiguration/ElementList", the same
    ''' text as gstrElementListXpathTagQuery. On its own it matches only a document whose root
    ''' element is ElementList.
    ''' </summary>
    Public Const gstrElementListXpathQuery As String = "/ElementList"
    Public Const gstrServiceTypePropertiesMessage1 As String = "There is already a ServiceType with this name."

    ''' <summary>
    ''' Same text as gstrXML_API_ERROR.
    ''' </summary>
    Public Const gstrError As String = "ERROR"
    ''' <summary>
    ''' Upper case like gstrError, so under Binary comparison "Failure" or "failure" does not equal
    ''' it.
    ''' </summary>
    Public Const gstrFailure As String = "FAILURE"
    ''' <summary>
    ''' Relative XPath with no leading slash. Evaluated from the document node, it selects each ROW
    ''' under MSG under a root RSP, the same names as gstrXML_RESPONSE and gstrXML_MESSAGE.
    ''' </summary>
    Public Const gstrXmlpath As String = "RSP/MSG/ROW"
    Public Const gstrRowIsActive As String = "Active"
    Public Const gstrRowIsDeActive As String = "DeActive"
    Public Const gstrNoVersionAvailable As String = "No version(s) avaliable."

    'TariffCongiguration_versions
    Public Const gstrAllVersionsErrorMsg As String = "Unable to fetch the existing versions."

    Public Const gstrBundlePropertiesErrorMsg1 As String = "Please enter data in TariffData BundleList's Bundle properties."
    Public Const gstrBundlePropertiesErrorMsg2 As String = "Please enter data in TariffData TariffList's Tariff properties."
    ''' <summary>
    ''' Msg3 covers a repeated pair of bundle and tariff, while Msg4 covers a repeated bundle name
    ''' on its own.
    ''' </summary>
    Public Const gstrBundlePropertiesErrorMsg3 As String = "There is already a Bundle with these Bundle and Tariff."
    Public Const gstrBundlePropertiesErrorMsg4 As String = "There is already a Bundle with this Bundle Name."
    Public Const gstrTariffConfiguration_ChargeCaseProperties As String = "ChargeCase Properties"
    Public Const gstrTCChargeCasePropertiesErrorMsg1 As String = "Please enter data in Sevice Configuration Element List's Element properties."
    Public Const gstrTCChargeCaseValidationMsg1 As String = "Enter Charge Case Name."
    Public Const gstrTCChargeCaseValidationMsg2 As String = "There is already a charge case with the same properties."
    Public Const gstrTCChargeCaseDataValidationMsg1 As String = "Please enter data in Sevice Configuration Charge Case's Data properties."
    Public Const gstrTCChargeCaseDataValidationMsg2 As String = "Please enter all the properties of Data."
    Public Const gstrTCGroupValidationMsg1 As String = "There is already a group with this name."
    Public Const gstrTCRuleListPropertiesErrorMsg1 As String = "Please check whether the rules are defined in Tariff Data or the rules are applicable for this service."
    Public Const gstrTCRuleListPropertiesErrorMsg2 As String = "Please select a row to delete."
    Public Const gstrTCRuleListPropertiesErrorMsg3 As String = "This RuleId is already added."
    'TariffCongiguration_Service
    Public Const gstrTCServicePropertiesErrorMsg1 As String = "Please enter data in Sevice Configuration Service List's Service properties."
    Public Const gstrTCServicePropertiesErrorMsg2 As String = "There is already a Service with this name."
    'TariffCongiguration_ServiceType
    Public Const gstrTCServiceTypePropertiesErrorMsg1 As String = "Please enter properties of Service Type in Service Configuration."
    Public Const gstrTCServiceTypePropertiesErrorMsg2 As String = "There is already a Service Type with this name."
    Public Const gstrTCTariffPlanPropertiesErrorMsg1 As String = "Please enter properties of TariffPlan in TariffData."
    Public Const gstrTCTariffPlanPropertiesErrorMsg2 As String = "Please enter properties of Tariff in TariffData."
    Public Const gstrTCTariffPlanPropertiesErrorMsg3 As String = "There is already a Tariff Plan with these Tariff Plan and Tariff combination."

    ''' <summary>
    ''' With the two messages after it, these give the VersionId checks: numeric, present, and not
    ''' negative.
    ''' </summary>
    Public Const gstrTCVersionPropertiesErrorMsg1 As String = "Only numeric values are valid."
    Public Const gstrTCVersionPropertiesErrorMsg2 As String = "Please enter versionid."
    Public Const gstrTCVersionPropertiesErrorMsg3 As String = "Versionid can not be negative."

    'TariffData_Bundle
    Public Const gstrTDBundlePropertiesErrorMsg1 As String = "Only numeric values are valid in Priority."
    ''' <summary>
    ''' This message rules out negatives only. gstrTDTariffPlanErrorMsg1 for tariff plans and
    ''' gstrTDMaxUsagePropertiesErrorMsg1 for max usage also rule out zero.
    ''' </summary>
    Public Const gstrTDBundlePropertiesErrorMsg2 As String = "Negative  values are not be allowed Priority."
    Public Const gstrTDBundlePropertiesErrorMsg3 As String = "There is already a bundle with this name."

    'TariffData_MaxUsage
    Public Const gstrTDMaxUsagePropertiesErrorMsg1 As String = "Negative and Zero values are not be allowed."
    Public Const gstrTDMaxUsagePropertiesErrorMsg2 As String = "Only numeric values are valid in Number."
    ''' <summary>
    ''' Number and Time get numeric-only messages here; Data and Currency have none in this block.
    ''' </summary>
    Public Const gstrTDMaxUsagePropertiesErrorMsg3 As String = "Only numeric values are valid in Time."

    'TariffData_Row
    Public Const gstrTDRowPropertiesErrorMsg1 As String = "Please enter data in Tariff Data Time Band List's Time Band properties."
    Public Const gstrTDRowPropertiesErrorMsg2 As String = "Please enter data in Tariff Data Unit Band List's Unit Band properties."
    ''' <summary>
    ''' Says "these", while gstrTDTariffMapListErrorMsg2 says "this" for the same duplicate-row
    ''' case. The texts do not compare equal.
    ''' </summary>
    Public Const gstrTDRowPropertiesErrorMsg3 As String = "There is already a Row with these TimeBand and UnitBand."
    'TariffData_RuleIstanceData

    Public Const gstrTDRuleDataPropertiesErrorMsg1 As String = "Please give properties of Rule Instance before creating Rule Instance Data."
    ''' <summary>
    ''' Joined as gstrTDRuleDataPropertiesErrorMsg2 &amp; name &amp;
    ''' gstrTDRuleDataPropertiesErrorMsg3, the spaces inside the fragments give "Please enter
    ''' Condition properties for Peak in Service Configuration before creating Rule Instance Data."
    ''' </summary>
    Public Const gstrTDRuleDataPropertiesErrorMsg2 As String = "Please enter Condition properties for "
    Public Const gstrTDRuleDataPropertiesErrorMsg3 As String = " in Service Configuration before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg4 As String = "Please enter TariffPlan properties in TariffData before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg5 As String = "Please create group in TariffConfiguration before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg6 As String = "Please enter Tariff properties in TariffData before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg7 As String = "Please enter Time Band properties in Tariff Data before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg8 As String = "Please enter Service properties in Service configuration before creating Rule Instance Data."
    ''' <summary>
    ''' Same text as gstrTDRuleDataPropertiesErrorMsg8.
    ''' </summary>
    Public Const gstrTDRuleDataPropertiesErrorMsg9 As String = "Please enter Service properties in Service configuration before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg10 As String = "Please enter Service Type properties in Service Configuration before creating Rule Instance Data."
    Public Const gstrTDRuleDataPropertiesErrorMsg11 As String = "Please create UnitBands in Tariff Data before creating Rule Instance Data."
    ''' <summary>
    ''' This part has no trailing space, and gstrTDRuleDataPropertiesErrorMsg13 starts with one.
    ''' Joined directly they read "...under Rule section in the Service Configuration/Tariff Data
    ''' XML file."
    ''' </summary>
    Public Const gstrTDRuleDataPropertiesErrorMsg12 As String = "Please check the Rule Param Value. Might be added new condition under Rule section"
    Public Const gstrTDRuleDataPropertiesErrorMsg13 As String = " in the Service Configuration/Tariff Data XML file."
    Public Const gstrTDRuleDataPropertiesErrorMsg14 As String = "Please check the Unit Band Action Value."
    Public Const gstrTDRuleDataPropertiesErrorMsg15 As String = "Please check the Action Value."
    Public Const gstrTDRuleDataPropertiesErrorMsg16 As String = "Please select."
    Public Const gstrTDRuleDataPropertiesErrorMsg17 As String = "Please select UnitBand value."
    Public Const gstrTDRuleDataPropertiesErrorMsg18 As String = "Please enter/select Action value."
    ''' <summary>
    ''' A literal four-letter string. A value holding the text NULL and a value that is Nothing or
    ''' DBNull are different under any equality test.
    ''' </summary>
    Public Const gstrRuleDataNullValue As String = "NULL"

    'TariffData RuleInstanceData Grid Validation messages
    Public Const gstrTDRuleDataPropertiesErrorMsg19 As String = "Please select(click on left arrow of grid - for multiple rows: press CTRL and click rows) row/rows and try to delete."
    ''' <summary>
    ''' Ends with "(Yes/No)" and no period, while gstrTDTariffMapListErrorMsg5 has the same words
    ''' with a final period.
    ''' </summary>
    Public Const gstrTDRuleDataPropertiesErrorMsg20 As String = "Do you want to delete the selected rows permanently?(Yes/No)"
    Public Const gstrTDRuleDataPropertiesErrorMsg21 As String = "Please enter action properties for."
    Public Const gstrTDRuleDataPropertiesErrorMsg22 As String = "Please enter data in Sevice Configuration Rule List properties."

    Public Const gstrTDRuleDataPropertiesErrorMsg23 As String = "Please enter data in ServiceConfiguration RuleList."

    Public Const gstrTDRuleDataPropertiesErrorMsg24 As String = "There is already a Rule with this id."
    Public Const gstrTDTariffMapList As String = "TariffMap List"
    ''' <summary>
    ''' NORMAL and TIERED are upper case, while the time band types Normal and Special are mixed
    ''' case.
    ''' </summary>
    Public Const gstrTDNormalUnitBandType As String = "NORMAL"
    Public Const gstrTDTiredUnitBandType As String = "TIERED"
    ''' <summary>
    ''' Differs from gstrTDTiredUnitBandType by one letter: TIRED, not TIERED. The two are distinct
    ''' values, and string equality tells them apart.
    ''' </summary>
    Public Const gstrTDTiredUnitBandTypeForRating As String = "TIRED"
    ''' <summary>
    ''' Same text as gstrTDRowPropertiesErrorMsg1.
    ''' </summary>
    Public Const gstrTDTariffMapListErrorMsg1 As String = "Please enter data in Tariff Data Time Band List's Time Band properties."
    Public Const gstrTDTariffMapListErrorMsg2 As String = "There is already a Row with this TimeBand and UnitBand."
    Public Const gstrTDTariffMapListErrorMsgForRuleInstanceDuplication As String = "There is duplication with the same combination of conditions."

    ''' <summary>
    ''' Same text as gstrTDRuleDataPropertiesErrorMsg19.
    ''' </summary>
    Public Const gstrTDTariffMapListErrorMsg4 As String = "Please select(click on left arrow of grid - for multiple rows: press CTRL and click rows) row/rows and try to delete."
    Public Const gstrTDTariffMapListErrorMsg5 As String = "Do you want to delete the selected rows permanently?(Yes/No)."

    ''' <summary>
    ''' Joined as gstrTDTariffMapListValidation1 &amp; "Peak" &amp; gstrTDTariffMapListValidation2
    ''' they give "Timebands configured in tariff map for tariff Peak does not cover the whole
    ''' week."
    ''' </summary>
    Public Const gstrTDTariffMapListValidation1 As String = "Timebands configured in tariff map for tariff "
    ''' <summary>
    ''' Starts with a space, so the tariff name placed before it stays a separate word.
    ''' </summary>
    Public Const gstrTDTariffMapListValidation2 As String = " does not cover the whole week."
    ''' <summary>
    ''' Ends with a space, ready for a tariff name, and has no closing text of its own.
    ''' </summary>
    Public Const gstrTDTariffMapListValidation3 As String = "Overlapping of Timebands detected for tariff "
    'TariffPlan
    Public Const gstrTDTariffPlanErrorMsg1 As String = "Priority can not be negetive or Zero."
    Public Const gstrTDTariffPlanErrorMsg2 As String = "There is already a TariffPlan with this name."
    'Tariff
    Public Const gstrTDTariffErrorMsg As String = "There is already a Tariff with this name."
    'TimeBand
    Public Const gstrTDTimeBandErrorMsg As String = "There is already a TimeBand with this name."
    ''' <summary>
    ''' The day runs to 23:59:59, not 24:00:00. The two strings are 86,399 seconds apart (23×3600 +
    ''' 59×60 + 59), or 86,400 if the end second counts as inside the band.
    ''' </summary>
    Public Const gstrTDTimeBandStartTime As String = "00:00:00"
    Public Const gstrTDTimeBandEndTime As String = "23:59:59"
    'TariffData UnitBand
    Public Const gstrTDUnitBandEndErrorMsg1 As String = "Only numeric values are valid in time."
    Public Const gstrTDUnitBandEndErrorMsg2 As String = "Only positive integers that are greater than 0 are valid for times."
    Public Const gstrTDUnitBandUnitSize As String = "Only positive integers that are greater than 0 are valid for unti size."
    Public Const gstrTDUnitBandEndErrorMsg3 As String = "There is already a UnitBand with this name."

    Public Const gstrLoginInfo As String = "User Login"
    Public Const gstrLoginValidationMsg1 As String = "Please enter login user name."
    ''' <summary>
    ''' A minimum of 8 characters: "operator1", with 9, passes, and "admin", with 5, fails.
    ''' </summary>
    Public Const gstrLoginUserNameValidation As String = "Username should be minimum 8 characters."
    Public Const gstrLoginValidationMsg2 As String = "Please enter login password."
    ''' <summary>
    ''' Reads as exactly 8 characters, unlike the user-name rule, which reads as at least 8.
    ''' </summary>
    Public Const gstrLoginPasswordValidation As String = "Password should be 8 characters."
    ''' <summary>
    ''' Upper case, like gstrError and gstrFailure. Under Binary comparison "Success" does not equal
    ''' "SUCCESS".
    ''' </summary>
    Public Const gstrRepsonseSuccess As String = "SUCCESS"
    Public Const gstrConstRole As String = "ROLE"
    Public Const gstrLoginFailed As String = "Login failed to Prov Server."
    Public Const gstrUserLoginFailed As String = "User Login failed to connect server."
    ''' <summary>
    ''' Has no final period, and gstrUserFailedToWorkOffLine2 begins with "Because", so the two read
    ''' as one sentence when joined with a space.
    ''' </summary>
    Public Const gstrUserFailedToWorkOffLine1 As String = "Sorry, You are not authorized person to work offline"
    Public Const gstrUserFailedToWorkOffLine2 As String = "Because you haven't logged into the system for the given server from last 30 days."
    Public Const gstrAPILogin As String = "APILogin"
    Public Const gstrAPILoginErrorMsg As String = "Please enter the credentials of APICom."

#End Region

#Region "Rating and FTP Messages"
    ''' <summary>
    ''' Upper-case XML with no period, so it does not equal a file extension such as ".xml" read
    ''' from disk.
    ''' </summary>
    Public Const gstrXml As String = "XML"
    Public Const gstrInvalidXmlMsg1 As String = "Invalid XML File. Please enter valid XML File."
    ''' <summary>
    ''' A shorter form of gstrInvalidXmlMsg1, without the instruction.
    ''' </summary>
    Public Const gstrInvalidXmlMsg2 As String = "Invalid XML File"
    Public Const gstrInvalidXmlMsg3 As String = "XML File not Selected. Please select valid XML File."

    Public Const gstrSelectFileMsg As String = "Please select a file."
    Public Const gstrInvalidXmlMsg4 As String = "Loading data is canceled."
    Public Const gstrAPICredentialsMsg As String = "API Credentials."
    Public Const gstrFTPMsg As String = "Select file for FTP."
    Public Const gstrAPIErrorMsg As String = "Login failed to API server."
    Public Const gstrFileLoadedSuccessMsg As String = "This rating version is loaded successfully."
    Public Const gstrFailedToConnectAPIMsg As String = "Failed to connect to API."
    Public Const gstrCommandSuccessMsg As String = "Command Successful."
    Public Const gstrCommandFailedMsg As String = "Command Failed."
    Public Const gstrFileLoadedFailMsg As String = "File Load Command Failed."

    Public Const gstrFTPMsg1 As String = "FTP connection disconnected."
    ''' <summary>
    ''' Ends with a space, so a host name can follow: "Disconnected from &lt;host&gt;".
    ''' </summary>
    Public Const gstrFTPMsg2 As String = "Disconnected from "
    Public Const gstrFTPMsg3 As String = "Error disconnecting from "
    Public Const gstrFTPMsg4 As String = "Could not disconnect."
    ''' <summary>
    ''' Joined around a host as gstrFTPMsg5 &amp; host &amp; gstrFTPMsg6, giving "Error Connecting
    ''' To &lt;host&gt;. Please check the settings."
    ''' </summary>
    Public Const gstrFTPMsg5 As String = "Error Connecting To "
    Public Const gstrFTPMsg6 As String = ". Please check the settings."
    Public Const gstrFTPMsg7 As String = "Connection"


    Public Const gstrFTPAdminErrorMsg1 As String = "Invalid Sercice Configuration xml file."
    Public Const gstrFTPAdminErrorMsg2 As String = "Invalid Tariff Data xml file."
    Public Const gstrFTPAdminErrorMsg3 As String = "Invalid Tariff Configuration xml file."
    ''' <summary>
    ''' The surrounding spaces let node names sit between these pieces. "ServiceList" &amp;
    ''' gstrFTPAdminErrorMsg6 &amp; "Service" gives "ServiceList node should contain the child node
    ''' Service".
    ''' </summary>
    Public Const gstrFTPAdminErrorMsg4 As String = "Root node of the xml file should be "
    ''' <summary>
    ''' Ends with a space, so a node name can follow: "First child node of the root node should be
    ''' ServiceList".
    ''' </summary>
    Public Const gstrFTPAdminErrorMsg5 As String = "First child node of the root node should be "
    Public Const gstrFTPAdminErrorMsg6 As String = " node should contain the child node "
    Public Const gstrFTPAdminErrorMsg7 As String = "Invalid Directory, Please select correct one."
    Public Const gstrFTPAdminErrorMsg8 As String = "Please select directory for source path."
    Public Const gstrFTPAdminErrorMsg9 As String = "Select Directory for FTP."
    Public Const gstrFTPAdminErrorMsg10 As String = "Please type destination path."
    Public Const gstrFTPAdminErrorMsg11 As String = "Destination path to FTP."
    Public Const gstrFTPAdminErrorMsg12 As String = "Please select source path."
    Public Const gstrFTPAdminErrorMsg13 As String = "Select source path for FTP."
    Public Const gstrFTPAdminErrorMsg14 As String = "The given destination directory already exists."

    Public Const gstrFrmRatingErrorMsg1 As String = "Please enter an attribute."
    Public Const gstrFrmRatingErrorMsg2 As String = "Parameter is an invalid xml name."
    Public Const gstrFrmRatingErrorMsg3 As String = "Please enter Parameter value."
    Public Const gstrFrmRatingErrorMsg4 As String = "Attribute is an invalid xml name."

    Public Const gstrFrmRatingErrorMsg5 As String = "Please enter Attribute value."

    ''' <summary>
    ''' Mixed case, like gstrSuccessMessage, so it is not the same value as gstrRepsonseSuccess.
    ''' </summary>
    Public Const gstrFrmRatingSuccess As String = "Success"
    ''' <summary>
    ''' Mixed case, equal to gstrFailedMessage but not to gstrFailure.
    ''' </summary>
    Public Const gstrFrmRatingFailed As String = "Failed"

    Public Const gstrFrmRatingErrorMsg6 As String = "Service not entered. Please enter valid Service details."
    ''' <summary>
    ''' "Service." has a final period, unlike gstrValidateBeginFieldsMsg4, "Service".
    ''' </summary>
    Public Const gstrFrmRatingService As String = "Service."

    Public Const gstrFrmRatingServiceType As String = "Service Type."
    Public Const gstrFrmRatingErrorMsg7 As String = "Service Type not entered. Please enter valid Service Type details."
    Public Const gstrFrmRatingErrorMsg8 As String = "Operator not entered. Please enter valid Operator details."
    Public Const gstrFrmRatingOperator As String = "Operator"
    Public Const gstrFrmRatingErrorMsg9 As String = "Time not entered. Please enter valid Time details."
    Public Const gstrFrmRatingTime As String = "Time"
    Public Const gstrFrmRatingErrorMsg10 As String = "Tariff Plan not entered. Please enter Tariff Plan details."
    Public Const gstrFrmRatingTariffPlan As String = "Tariff Plan"
    Public Const gstrFrmRatingErrorMsg11 As String = "Volume Used not entered. Please enter Volume Used details."
    Public Const gstrFrmRatingVolume As String = "Volume"

    Public Const gstrFrmRatingErrorMsg12 As String = "Error in Response."

    Public Const gstrFrmRatingErrorMsg13 As String = "XML Load Error!"
    Public Const gstrFrmRatingErrorMsg14 As String = "Bad XML."
    'Query Rating Version
    Public Const gstrREQCMDStart As String = "<REQ><CMD>"
    ''' <summary>
    ''' gstrREQCMDStart &amp; gstrQueryRatVesion &amp; gstrCMDEnd &amp; user &amp; gstrUserEnd &amp;
    ''' gstrQueryRatVersionParameters &amp; gstrParametersREQEnd gives
    ''' "&lt;REQ&gt;&lt;CMD&gt;QueryRatVersion&lt;/CMD&gt;&lt;USER&gt;user&lt;/USER&gt;&lt;PARAMETERS&gt;&lt;VERSION&gt;&lt;/VERSION&gt;&lt;NAME&gt;&lt;/NAME&gt;&lt;/PARAMETERS&gt;&lt;/REQ&gt;".
    ''' The parts are joined as plain text, so a value holding &lt; or &amp; must be escaped first.
    ''' </summary>
    Public Const gstrCMDEnd As String = "</CMD><USER>"
    Public Const gstrUserEnd As String = "</USER><PARAMETERS>"
    ''' <summary>
    ''' The command name that goes between gstrREQCMDStart and gstrCMDEnd, spelled exactly as in the
    ''' value.
    ''' </summary>
    Public Const gstrQueryRatVesion As String = "QueryRatVersion"
    ''' <summary>
    ''' Empty VERSION and NAME elements, written as start and end tags with nothing between them.
    ''' </summary>
    Public Const gstrQueryRatVersionParameters As String = "<VERSION></VERSION><NAME></NAME>"
    ''' <summary>
    ''' Closes PARAMETERS and then REQ, so it has to come last; placing it earlier leaves later text
    ''' outside the root element.
    ''' </summary>
    Public Const gstrParametersREQEnd As String = "</PARAMETERS></REQ>"

    ''' <summary>
    ''' The same pattern as the tags below: start tag, escaped value, end tag.
    ''' </summary>
    Public Const gstrUserNameStart As String = "<USERNAME>"
    Public Const gstrUserNameEnd As String = "</USERNAME>"

    'Modified for create user
    Public Const gstrQueryAPIUsers As String = "QueryAPIUsers"
    Public Const gstrNotKill As String = "NOTKILL"

    'Load Rating Version
    Public Const gstrLoadRatVersion As String = "LoadRatVersion"

    ''' <summary>
    ''' Each Start/End pair wraps one value. For example, gstrVersionStart &amp; "3" &amp;
    ''' gstrVersionEnd gives "&lt;VERSION&gt;3&lt;/VERSION&gt;".
    ''' </summary>
    Public Const gstrResultStart As String = "<RESULT>"
    Public Const gstrResultEnd As String = "</RESULT>"
    ''' <summary>
    ''' DESC and DESCRIPTION are separate element names, but "&lt;DESC" is a prefix of
    ''' "&lt;DESCRIPTION&gt;", so a plain text search for "&lt;DESC" finds both.
    ''' </summary>
    Public Const gstrDescStart As String = "<DESC>"
    Public Const gstrDescEnd As String = "</DESC>"
    Public Const gstrVersionStart As String = "<VERSION>"
    Public Const gstrVersionEnd As String = "</VERSION>"
    Public Const gstrNameStart As String = "<NAME>"
    Public Const gstrNameEnd As String = "</NAME>"
    Public Const gstrStateStart As String = "<STATE>"
    Public Const gstrStateEnd As String = "</STATE>"
    Public Const gstrStartDateStart As String = "<STARTDATE>"
    Public Const gstrStartDateEnd As String = "</STARTDATE>"
    Public Const gstrEndDateStart As String = "<ENDDATE>"
    Public Const gstrEndDateEnd As String = "</ENDDATE>"
    Public Const gstrDescriptionStart As String = "<DESCRIPTION>"
    Public Const gstrDescriptionEnd As String = "</DESCRIPTION>"
    ''' <summary>
    ''' The element name is OPERATORCD, not OPERATORCODE.
    ''' </summary>
    Public Const gstrOperatorCodeStart As String = "<OPERATORCD>"
    Public Const gstrOperatorCodeEnd As String = "</OPERATORCD>"
    Public Const gstrFTPHostMessageBoxName As String = "FTP Host"
    Public Const gstrPasswordMessageBoxName As String = "Password"
    Public Const gstrFileProtocolMessageBoxName As String = "File Protocol"

    Public Const gstrVersionErrorMsg1 As String = "Please select a version to load."
    Public Const gstrVersionErrorMsg2 As String = "Invalid version row."
    Public Const gstrVersionErrorMsg3 As String = "Version loaded successfully."
    Public Const gstrVersionErrorMsg4 As String = "Failed to load version."
    ''' <summary>
    ''' Same text as gstrAllVersionsErrorMsg.
    ''' </summary>
    Public Const gstrVersionErrorMsg5 As String = "Unable to fetch the existing versions."
    Public Const gstrLoadMessageBoxName As String = "Load"
    ''' <summary>
    ''' Same text as gstrXML_API_FTP_FILE.
    ''' </summary>
    Public Const gstrVersionsGridViewCellValue As String = "TARIFFCONFIG"

    Public Const gstrFileStart As String = "<FILE>"
    Public Const gstrFileEnd As String = "</FILE>"
    'Rate Messages
    Public Const gstrRateXmlFile As String = "Rate.xml"
    ''' <summary>
    ''' Ends with ": ", so a file name can follow directly.
    ''' </summary>
    Public Const gstrInvalidXmlFile As String = "Invalid Rate XML file: "
    Public Const gstrRateMessageBoxName As String = "Rate"
    ''' <summary>
    ''' Relative paths. From the document node they select the ADDITIONAL and PARAMETERS children of
    ''' a root REQ, the same names as gstrXML_BEGIN_RESPONSE_ADDITIONAL, gstrXML_API_REQUEST and
    ''' gstrXML_API_PARAMETERS.
    ''' </summary>
    Public Const gstrReqAdditionalTag As String = "REQ/ADDITIONAL"
    Public Const gstrReqParametersTag As String = "REQ/PARAMETERS"
    Public Const gstrVersionErrorMsg6 As String = "XML Files are not loaded properly."

    'End Messages
    Public Const gstrEndMessageBoxName As String = "End"
    ''' <summary>
    ''' Joined to gstr_End_ApplicationDirectory with "\", it gives "&lt;exe
    ''' folder&gt;\Data\End\End.xml".
    ''' </summary>
    Public Const gstrEndXmlFile As String = "End.xml"
    Public Const gstrInvalidEndXmlFile As String = "Invalid End XML file: "
    'Continue Message
    Public Const gstrContinueXmlFile As String = "Continue.xml"
    Public Const gstrInvalidContinueXmlFile As String = "Invalid Continue XML file: "
    Public Const gstrContinueMessageBoxName As String = "Continue"
    'Begin Message
    Public Const gstrBeginXmlFile As String = "Begin.xml"
    Public Const gstrBeginMessageBoxName As String = "Begin"
    'validate XML for session Id
    Public Const gstrInvalidBeginCommand As String = "Invalid Begin command in "
    ''' <summary>
    ''' With a file name between the two parts: "Invalid Begin command in " &amp; "Begin.xml" &amp;
    ''' " file." gives "Invalid Begin command in Begin.xml file.".
    ''' </summary>
    Public Const gstrInvalidBeginCommandFile As String = " file."
    ''' <summary>
    ''' Same text as gstrValidateContinueFieldsMsg1.
    ''' </summary>
    Public Const gstrValidateEndFieldsMsg1 As String = "Session Id is Null. Execute Begin Command before running Continue Command."
    Public Const gstrValidateEndFieldsMsg2 As String = "Session Id Error"
    Public Const gstrValidateEndFieldsMsg3 As String = "Time not entered. Please enter Time details."
    Public Const gstrValidateEndFieldsMsg4 As String = "Time Error"
    Public Const gstrValidateEndFieldsMsg5 As String = "Volume not entered. Please enter Volume details."
    Public Const gstrValidateEndFieldsMsg6 As String = "Volume Error"

    ''' <summary>
    ''' Equal to gstrFrmRatingSuccess, but not to gstrRepsonseSuccess.
    ''' </summary>
    Public Const gstrSuccessMessage As String = "Success"
    Public Const gstrFailedMessage As String = "Failed"
    'Continue
    Public Const gstrValidateContinueFieldsMsg1 As String = "Session Id is Null. Execute Begin Command before running Continue Command."
    Public Const gstrValidateContinueFieldsMsg2 As String = "Session Id Error"
    Public Const gstrValidateContinueFieldsMsg3 As String = "Credit not entered. Please enter Credit details."
    Public Const gstrValidateContinueFieldsMsg4 As String = "Credit Error"
    Public Const gstrValidateContinueFieldsMsg5 As String = "Time not entered. Please enter Time details."
    Public Const gstrValidateContinueFieldsMsg6 As String = "Time Error"
    Public Const gstrValidateContinueFieldsMsg7 As String = "Volume not entered. Please enter Volume details."
    Public Const gstrValidateContinueFieldsMsg8 As String = "Volume Error"
    'Begin
    Public Const gstrValidateBeginFieldsMsg1 As String = "SessionId not entered. Please enter valid SessionId."
    ''' <summary>
    ''' Same text as gstrValidateEndFieldsMsg2 and gstrValidateContinueFieldsMsg2.
    ''' </summary>
    Public Const gstrValidateBeginFieldsMsg2 As String = "Session Id Error"
    Public Const gstrValidateBeginFieldsMsg3 As String = "Service not entered. Please enter valid Service details."
    ''' <summary>
    ''' From here the odd-numbered constants are full sentences and the even-numbered ones are short
    ''' captions naming the field.
    ''' </summary>
    Public Const gstrValidateBeginFieldsMsg4 As String = "Service"
    Public Const gstrValidateBeginFieldsMsg5 As String = "Service Type not entered. Please enter valid Service Type details."
    Public Const gstrValidateBeginFieldsMsg6 As String = "Service Type"
    Public Const gstrValidateBeginFieldsMsg7 As String = "Operator not entered. Please enter valid Operator details."
    Public Const gstrValidateBeginFieldsMsg8 As String = "Operator"
    Public Const gstrValidateBeginFieldsMsg9 As String = "Time not entered. Please enter valid Time details."
    Public Const gstrValidateBeginFieldsMsg10 As String = "Time"
    Public Const gstrValidateBeginFieldsMsg11 As String = "Tariff Plan not entered. Please enter Tariff Plan details."
    Public Const gstrValidateBeginFieldsMsg12 As String = "Tariff Plan"
    Public Const gstrValidateBeginFieldsMsg13 As String = "Volume Used not entered. Please enter Volume Used details."
    Public Const gstrValidateBeginFieldsMsg14 As String = "Volume"

#End Region

#Region "MenuItemsStatusBar Constants"

    '************
    ' Menus
    '************

    'File Menu Status Bar Message Constants
    Public Const gstrFileMenuStatusBarMsg As String = "Contains commands for working with selected items."
    Public Const gstrFileMenuOpenStatusBarMsg As String = "Open existing files from local/server."
    Public Const gstrFileMenuOpenLocalStatusBarMsg As String = "Open existing files from local."
    Public Const gstrFileMenuOpenServerStatusBarMsg As String = "Open existing files from server."
    Public Const gstrFileMenuSaveStatusBarMsg As String = "Save the active files in the application path."
    Public Const gstrFileMenuSaveAsStatusBarMsg As String = "Save the active files in the new folder."
    Public Const gstrFileMenuPropertiesStatusBarMsg As String = "Displays the version properties of the activated files."
    Public Const gstrFileMenuExitStatusBarMsg As String = "Quit the application;propmts to save activated files."
    Public Const gstrFileMenuNewStatusBarMsg As String = "Create new files"
    Public Const gstrFileMenuNewSCStatusBarMsg As String = "Create new Service Configuration file(Loads default file)"
    Public Const gstrFileMenuNewTDStatusBarMsg As String = "Create new Tariff Data file"
    Public Const gstrFileMenuNewTCStatusBarMsg As String = "Create new Tariff COnfiguration file"
    'View Menu Status Bar Message Constants
    Public Const gstrViewMenuStatusBarMsg As String = "Contains commands for manipulating view."
    Public Const gstrViewMenuServiceConfigurationStatusBarMsg As String = "Show the Service Configuration contents."
    Public Const gstrViewMenuTariffDataStatusBarMsg As String = "Show the Tariff Data contents."
    Public Const gstrViewMenuTariffConfigurationStatusBarMsg As String = "Show the Tariff Configuration Data contents."
    'Tools Menu Status Bar Message Constants
    Public Const gstrToolsMenuStatusBarMsg As String = "Contains tools commands."
    Public Const gstrToolsVerifyStatusBarMsg As String = "Verifies all three configuration files."
    Public Const gstrToolsMenuFTPStatusBarMsg As String = "Transfer files into Prov server through FTP."
    Public Const gstrToolsMenuRatingStatusBarMsg As String = "Show existing versions those are already loaded into Rating Server."
    Public Const gstrToolsMenuFindStatusBarMsg As String = "Searches text in the activated file section."
    Public Const gstrToolsMenuVersionInfoMsg As String = "Shows all versions loaded into server."
    Public Const gstrToolsMenuOptionsStatusBarMsg As String = "Enables you to change settings."
    Public Const gstrHelpStatusBarMsg As String = "Contains commands for displaying help."
    Public Const gstrHelpGuideStatusBarMsg As String = "List TariffGUI help topics"
    Public Const gstrHelpAboutTariffGUIStatusBarMsg As String = "Display program information,version number and copyright."

    Public Const gstrPleaLoginAgain As String = "Please Login Again"
    Public Const gstrEncryptDecryptKey As String = "<ENCRYPTION_KEY>"

    Public Const gstrAppSettingsSaved As String = "Application Settings has been Changed successfully."

    ''' <summary>
    ''' Shows the choices in square brackets, while the other confirmations here use parentheses.
    ''' </summary>
    Public Const gstrWorkOfflineConfirmMessage As String = "Do you want to continue to work offline?[Yes/No]"
    Public Const gstrSFTPExceptionMessage As String = "SFTP Exception:  Not able to connect Prov server by using SFTP. Please try by using FTP"
#End Region

#Region "Rule Configuration and Edit Constants"
    ''' <summary>
    ''' Same text as gstrErrorMessage5.
    ''' </summary>
    Public Const gstrErrorMessage1_DeleteNode As String = "You can not delete this node."
    Public Const gstrErrorMessage2_DeleteNode As String = "This node properties are used in TariffData Rule Instance Data."
    Public Const gstrErrorMessage1_NewCondition As String = "You can not create new condition."
    Public Const gstrErrorMessage2_NewCondition As String = "This rule conditions are used in Rule Instance Data(Tariff Data)."
    Public Const gstrMenuRuleConfiguration As String = "Rule Configuration"
    Public Const gstrMenuRuleData As String = "Rule Data"
    Public Const gstrErrorMessageRuleConfiguration As String = "You have not selected a node in Rule Configuration to Delete !!!"
    Public Const gstrMessageBox_RuleConfiguration_ServiceConfigurationDelete As String = "You cannot delete the Rule Configuration."
    Public Const gstrErrorMessageRuleData As String = "You have not selected a node in Rule Data to Delete !!!"
    Public Const gstrMessageBox_RuleData_RuleDataDelete As String = "You cannot delete the Rule Data."
    ''' <summary>
    ''' "Credit" is the same text as gstrXML_API_BEGIN_CREDIT.
    ''' </summary>
    Public Const gstrRuleConfigurationParameterCredit As String = "Credit"
    Public Const gstrRuleConfigurationParameterVersion As String = "Version"
    Public Const gstrRuleConfigurationParameterTimeStamp As String = "TimeStamp"
    ''' <summary>
    ''' "Charge" in mixed case, not the upper-case CHARGE of
    ''' gstr_ServiceConfiguration_Action_ChargeParam.
    ''' </summary>
    Public Const gstrRuleConfigurationParameterChrage As String = "Charge"
    Public Const gstrRuleConfigurationParameterUsage As String = "Usage"
    Public Const gstrRuleConfigurationSGSN As String = "SGSN"
    ''' <summary>
    ''' IP_ADDR, with an underscore.
    ''' </summary>
    Public Const gstrRuleConfigurationIPADDR As String = "IP_ADDR"
    ''' <summary>
    ''' The section Copy and Paste constants hold the same plain text as gstrMenuCopy and
    ''' gstrMenuPaste.
    ''' </summary>
    Public Const gstr_TariffData_Copy As String = "Copy"
    Public Const gstr_TariffData_Paste As String = "Paste"
    Public Const gstr_RuleConfiguration_Copy As String = "Copy"
    Public Const gstr_RuleConfiguration_Paste As String = "Paste"
    Public Const gstr_ServiceConfiguration_Copy As String = "Copy"
    Public Const gstr_ServiceConfiguration_Paste As String = "Paste"
    ''' <summary>
    ''' Undo and Redo without the ampersand that gstrTopMenuUndo and gstrTopMenuRedo carry.
    ''' </summary>
    Public Const gstrUndo As String = "Undo"
    Public Const gstrRedo As String = "Redo"
    Public Const gstrViewMenuRuleConfigurationStatusBarMsg As String = "Show the Rule Configuration Data contents."
    Public Const gstrViewMenuRuleDataStatusBarMsg As String = "Show the Rule Data contents."
    Public Const gstrErrorMessageForRCCopyNode As String = "Error occured while Copying node."
    ''' <summary>
    ''' In Windows Forms menu text, &amp; marks the next letter as the access key (Alt+C for Copy)
    ''' and is not displayed. The plain "Copy" constants carry no access key.
    ''' </summary>
    Public Const gstrTopMenuCopy As String = "&Copy"
    Public Const gstrTopMenuPaste As String = "&Paste"
    Public Const gstrTopMenuUndo As String = "&Undo"
    Public Const gstrTopMenuRedo As String = "&Redo"
    ''' <summary>
    ''' The application name is written out here rather than taken from gstrMainWindowText, so
    ''' changing the window title does not change this message.
    ''' </summary>
    Public Const gstrWindowOpenErrorMessage1 As String = "A window is opened in ACE TariffGUI. Please close the window before you do any operation"
    ''' <summary>
    ''' Lists the operations blocked while a window is open. It has no leading space, so joining it
    ''' after gstrWindowOpenErrorMessage1 needs a separator.
    ''' </summary>
    Public Const gstrWindowOpenErrorMessage2 As String = "Delete, Copy(Ctrl+C), Paste(Ctrl+V), Undo(Ctrl+Z), Redo(Ctrl_Y)"
    ''' <summary>
    ''' The same as gstrWindowOpenErrorMessage1 with "(double click on node)" added at the end.
    ''' </summary>
    Public Const gstrWindowOpenErrorMessage3 As String = "A window is opened in ACE TariffGUI. Please close the window before you do any operation(double click on node)"
    ''' <summary>
    ''' "TariffPlan", the same text as gstrXML_TariffData_TariffPlan.
    ''' </summary>
    Public Const gstr_TariffDataTariffPlan As String = "TariffPlan"
    Public Const gstr_TariffDataBundle As String = "Bundle"
    Public Const gstr_TariffDataTimeBand As String = "TimeBand"
    ''' <summary>
    ''' "UnitBand", the same text as gstrXML_TariffData_UnitBand.
    ''' </summary>
    Public Const gstr_TariffDataUnitBand As String = "UnitBand"
#End Region

    'directory for root in FTP
    Public Shared gstr_Generic_ApplicationDirectory As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)

#Region "ServiceConfiguration Directories/Constants"
    ''' <summary>
    ''' Shared fields are initialised in the order they are written, so
    ''' gstr_Generic_ApplicationDirectory just above must stay first. A field that read it before
    ''' its initialiser ran would see Nothing. &amp; treats Nothing as an empty string, so the
    ''' result would be "\Data" instead of "&lt;exe folder&gt;\Data", with no error raised.
    ''' </summary>
    Public Shared gstr_Data_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data"
    ''' <summary>
    ''' Path.GetDirectoryName returns the folder without a trailing backslash, so "\" is added by
    ''' hand. For example, an executable at D:\Apps\Tariff\TariffGUI.exe gives D:\Apps\Tariff\Data.
    ''' When the executable sits in a drive root, GetDirectoryName returns "D:\" and the result
    ''' becomes "D:\\Data".
    ''' </summary>
    Public Shared gstr_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data"
    ''' <summary>
    ''' This field, gstr_Data_ApplicationDirectory, gstr_ApplicationDirectory,
    ''' gstr_TariffData_ApplicationDirectory and gstr_TariffConfiguration_ApplicationDirectory all
    ''' start with the same value. They are separate writable Shared fields, so assigning one does
    ''' not move the others.
    ''' </summary>
    Public Shared gstr_ServiceConfiguration_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data"
    'Const for Issue 6487
    Public Shared gstrMessageBox_ServiceConfiguration_MissingXMLPathOpen As String = "Please open Service Configuration XML only from " + vbCrLf + gstr_ServiceConfiguration_ApplicationDirectory
    ''' <summary>
    ''' These messages are Shared rather than Const because they embed a path known only at run
    ''' time. They are built once, when the type is first used. Assigning
    ''' gstr_ServiceConfiguration_ApplicationDirectory later leaves this text naming the old folder.
    ''' </summary>
    Public Shared gstrMessageBox_ServiceConfiguration_MissingXMLPathSave As String = "Please save Service Configuration XML only to " + vbCrLf + gstr_ServiceConfiguration_ApplicationDirectory

#End Region

#Region "TariffData Directories/Constants"

    ''' <summary>
    ''' Constants are copied into callers at compile time, so reading one from this class does not
    ''' touch this field or the other Shared fields at run time.
    ''' </summary>
    Public Shared gstr_TariffData_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data"
    ''' <summary>
    ''' vbCrLf puts the folder on its own line: "Please open Tariff Data XML only from " + vbCrLf +
    ''' "D:\Apps\Tariff\Data". Both operands are String, so + joins them as text, as &amp; would.
    ''' </summary>
    Public Shared gstrMessageBox_TariffData_MissingXMLPathOpen As String = "Please open Tariff Data XML only from " + vbCrLf + gstr_TariffData_ApplicationDirectory
    Public Shared gstrMessageBox_TariffData_MissingXMLPathSave As String = "Please save Tariff Data XML only to " + vbCrLf + gstr_TariffData_ApplicationDirectory

#End Region

#Region "TariffConfiguration Directories/Constants"

    ''' <summary>
    ''' Declared after gstr_Generic_ApplicationDirectory, so its initialiser sees the executable's
    ''' folder.
    ''' </summary>
    Public Shared gstr_TariffConfiguration_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data"
    Public Shared gstrMessageBox_TariffConfiguration_MissingXMLPathOpen As String = "Please open Tariff Configuration XML only from " + vbCrLf + gstr_TariffConfiguration_ApplicationDirectory
    Public Shared gstrMessageBox_TariffConfiguration_MissingXMLPathSave As String = "Please save Tariff Configuration XML only to " + vbCrLf + gstr_TariffConfiguration_ApplicationDirectory

#End Region

#Region "XML Folder Rate"
    ''' <summary>
    ''' "Data\Begin" carries its own inner backslash, so the result is "&lt;exe
    ''' folder&gt;\Data\Begin" with no trailing separator.
    ''' </summary>
    Public Shared gstr_Rate_Begin_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Begin"
    ''' <summary>
    ''' Same pattern as the Begin folder: "&lt;exe folder&gt;\Data\Continue".
    ''' </summary>
    Public Shared gstr_Rate_Continue_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Continue"
    Public Shared gstr_Rate_End_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\End"
    ''' <summary>
    ''' Same value as gstr_Rate_ApplicationDirectory, but a separate field.
    ''' </summary>
    Public Shared gstr_Rate_Rate_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Rate"

#End Region

#Region "Begin Directories & Constants"


    ''' <summary>
    ''' Same value as gstr_Rate_Begin_ApplicationDirectory, but a separate field. The two messages
    ''' below read this one, and only once, at type initialisation.
    ''' </summary>
    Public Shared gstr_Begin_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Begin"

    ''' <summary>
    ''' Gives "Please save Begin XML only to ", a new line, then the Begin folder.
    ''' </summary>
    Public Shared gstrMessageBox_Begin_MissingXMLPathSave As String = "Please save Begin XML only to " + vbCrLf + gstr_Begin_ApplicationDirectory
    ''' <summary>
    ''' Says "Begin Data XML", where the save message says "Begin XML".
    ''' </summary>
    Public Shared gstrMessageBox_Begin_MissingXMLPathOpen As String = "Please open Begin Data XML only from " + vbCrLf + gstr_Begin_ApplicationDirectory

#End Region

#Region "Continue Directories & Constants"

    ''' <summary>
    ''' Same value as gstr_Rate_Continue_ApplicationDirectory. The two messages below read this
    ''' field.
    ''' </summary>
    Public Shared gstr_Continue_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Continue"

    Public Shared gstrMessageBox_Continue_MissingXMLPathSave As String = "Please save Continue XML only to " + vbCrLf + gstr_Continue_ApplicationDirectory
    Public Shared gstrMessageBox_Continue_MissingXMLPathOpen As String = "Please open Continue Data XML only from " + vbCrLf + gstr_Continue_ApplicationDirectory

#End Region

#Region "End Directories & Constants"

    ''' <summary>
    ''' Same value as gstr_Rate_End_ApplicationDirectory. The End messages read this field.
    ''' </summary>
    Public Shared gstr_End_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\End"

    Public Shared gstrMessageBox_End_MissingXMLPathSave As String = "Please save End XML only to " + vbCrLf + gstr_End_ApplicationDirectory
    Public Shared gstrMessageBox_End_MissingXMLPathOpen As String = "Please open End Data XML only from " + vbCrLf + gstr_End_ApplicationDirectory

#End Region

#Region "Rate Directories & Constants"

    ''' <summary>
    ''' Same value as gstr_Rate_Rate_ApplicationDirectory, but a separate field.
    ''' </summary>
    Public Shared gstr_Rate_ApplicationDirectory As String = gstr_Generic_ApplicationDirectory & "\" & "Data\Rate"

    ''' <summary>
    ''' Joined with "\" and gstrRateXmlFile, the folder gives "&lt;exe
    ''' folder&gt;\Data\Rate\Rate.xml".
    ''' </summary>
    Public Shared gstrMessageBox_Rate_MissingXMLPathSave As String = "Please save Rate XML only to " + vbCrLf + gstr_Rate_ApplicationDirectory
    Public Shared gstrMessageBox_Rate_MissingXMLPathOpen As String = "Please open Rate Data XML only from " + vbCrLf + gstr_Rate_ApplicationDirectory

#End Region

#Region "ConfigFiles Directories"
    ''' <summary>
    ''' "\ConfigFiles" is written out here rather than taken from gstrConfigFilesDir, so changing
    ''' that constant does not move these four paths. Example: "&lt;exe
    ''' folder&gt;\ConfigFiles\ElementList.xml".
    ''' </summary>
    Public Shared gstr_ConfigFiles_ElementList_FilePath As String = gstr_Generic_ApplicationDirectory & "\ConfigFiles" & "\" & gstrElementListFile
    ''' <summary>
    ''' Example: "&lt;exe folder&gt;\ConfigFiles\ChargeCaseData.xml".
    ''' </summary>
    Public Shared gstr_ConfigFiles_ChargeCaseData_FilePath As String = gstr_Generic_ApplicationDirectory & "\ConfigFiles" & "\" & gstrChargeCaseDataFile
    Public Shared gstr_ConfigFiles_ServiceList_FilePath As String = gstr_Generic_ApplicationDirectory & "\ConfigFiles" & "\" & gstrServiceListFile
    ''' <summary>
    ''' The file part comes from gstrServiceTypesFile, so renaming that constant changes this path,
    ''' while the folder part stays written out.
    ''' </summary>
    Public Shared gstr_ConfigFiles_ServiceTypes_FilePath As String = gstr_Generic_ApplicationDirectory & "\ConfigFiles" & "\" & gstrServiceTypesFile
    ''' <summary>
    ''' Unlike the other paths, this one ends in a backslash, so a file name is appended directly:
    ''' "&lt;exe folder&gt;\Default\" &amp; "ServiceList.xml". The folder name is written out here,
    ''' so changing gstrDefaultSCDir does not move this path.
    ''' </summary>
    Public Shared gstr_DefaultSCConfigFilePath As String = gstr_Generic_ApplicationDirectory + "\Default\"
    ''' <summary>
    ''' "\UserInfo\" is written out here rather than taken from gstrUserInfoSCDir, so changing that
    ''' constant does not move this file.
    ''' </summary>
    Public Shared gstrUserInfoPath As String = gstr_Generic_ApplicationDirectory + "\UserInfo\ACETariffGUIUserInfo.log"
#End Region

End Class

' Gives typed, read-only access to the controls of one editable row: a row-selection radio button,
' the text boxes, drop-downs and check boxes for each field, and the validators attached to each
' field. Every getter searches the row's control tree for a fixed ID string and casts what it
' finds, so no lookup result is cached and each read repeats the search. GetRecord passes the
' row's data from the base class back as a PropertyRecord, and the shadowed Page returns the
' hosting page as a BasePage. The constructor runs the hook-up routine before anything else can
' touch the instance.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

#End Region

Namespace UI.Controls.AddPropertyTypePage

''' <summary>
''' The {0} in the toolbox markup is replaced by the tag prefix when the control is dropped onto a
''' page in the designer, and PersistChildren(True) makes the designer keep child controls as nested
''' markup, which is where the controls found by the getters below are declared.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:PropertyTableControlRecordControl runat=server></{0}:PropertyTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' Construction only runs the hook-up routine; no control lookup happens here, so building the
    ''' object costs nothing even though the class exposes hundreds of lookup properties.
    ''' </summary>
    Public Sub New()
        ' Code added to AddSpecialEventHookUps runs while the object is still being built. It
        ' should not use the lookup properties below, because at that point the child controls
        ' they search for may not have been added yet.
        Me.AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' This routine is empty, and it is public, so it can be called again after construction. If
    ''' handlers are ever attached here with AddHandler, a second call would attach them a second
    ''' time and each event would then fire its handler twice.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Section 3a: Control Info: PropertyRecordRowSelection"
    ''' <summary>
    ''' Unlike the field properties further down, this radio button has no validator accessors
    ''' paired with it, and it is the only TableControlRadioButton in the class.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            ' The string passed to the search must match the control's ID in the markup exactly,
            ' because the compiler cannot check it. CType on a reference returns the same object,
            ' so changing the result changes the live control. If the search yields Nothing, CType
            ' passes Nothing through. If it yields a control of another type, CType throws an
            ' InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property
#End Region

#Region "Section 3b: Control Info: Description"
    ''' <summary>
    ''' Each text field in this class comes with five validator accessors whose IDs are built from
    ''' the field's ID plus a suffix: RequiredFieldValidator, TextBoxMaxLengthValidator,
    ''' FieldValueValidator, RecordControlCustomValidator and CustomValidator. Renaming Description
    ''' in the markup therefore means updating six string literals here, not one.
    ''' </summary>
    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' No field caches this result. Reading Description twice runs two full searches of the
            ' row's control tree, so code that uses the control many times should keep it in a
            ' local variable.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3c: Control Info: DescriptionRequiredFieldValidator"
    ''' <summary>
    ''' The cast target is the RequiredFieldValidator type from the BaseClasses library, not the
    ''' framework type of the same name. If the markup declares the framework type instead, the cast
    ''' here throws, unless that control derives from this type.
    ''' </summary>
    Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3d: Control Info: DescriptionTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Only text-box fields have a max-length accessor. The drop-downs GarageTypeId and State and
    ''' all the check-box fields lack one, so code that loops over fields expecting this validator
    ''' must skip those.
    ''' </summary>
    Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3e: Control Info: DescriptionFieldValueValidator"
    ''' <summary>
    ''' Every data field in this class, whether a text box, drop-down or check box, has a
    ''' FieldValueValidator accessor. This is the one validator kind that can be relied on for any
    ''' field.
    ''' </summary>
    Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3f: Control Info: DescriptionRecordControlCustomValidator"
    ''' <summary>
    ''' RecordControlCustomValidator and CustomValidator are separate types with separate IDs. If
    ''' their IDs were swapped in the markup, both getters would throw on the cast rather than
    ''' return the wrong control.
    ''' </summary>
    Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3g: Control Info: DescriptionCustomValidator"
    ''' <summary>
    ''' Description's five validators all follow one naming pattern, and this accessor completes the
    ''' set.
    ''' </summary>
    Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3h: Control Info: LongDescription"
    ''' <summary>
    ''' LongDescription uses the same FieldValueTextBox type as Description and the same set of five
    ''' validator accessors. Nothing in this class treats the two fields differently.
    ''' </summary>
    Public ReadOnly Property LongDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3i: Control Info: LongDescriptionRequiredFieldValidator"
    ''' <summary>
    ''' The ID here is the field ID "LongDescription" with the suffix appended. The two must stay in
    ''' step whenever either is renamed.
    ''' </summary>
    Public ReadOnly Property LongDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3j: Control Info: LongDescriptionTextBoxMaxLengthValidator"
    ''' <summary>
    ''' The length limit itself lives on the validator control, not in this class. This getter only
    ''' hands back the validator so its settings can be read or changed at run time.
    ''' </summary>
    Public ReadOnly Property LongDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3k: Control Info: LongDescriptionFieldValueValidator"
    ''' <summary>
    ''' Because the returned object is the control in the tree itself, any change made through this
    ''' getter, such as a changed setting, affects the validator that runs for this row.
    ''' </summary>
    Public ReadOnly Property LongDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3l: Control Info: LongDescriptionRecordControlCustomValidator"
    ''' <summary>
    ''' This getter follows the same lookup-and-cast pattern as the one for Description; only the ID
    ''' string and field prefix differ.
    ''' </summary>
    Public ReadOnly Property LongDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3m: Control Info: LongDescriptionCustomValidator"
    ''' <summary>
    ''' This is the last of LongDescription's validators. The next field, Date1, adds an extra
    ''' accessor of its own.
    ''' </summary>
    Public ReadOnly Property LongDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3n: Control Info: Date1"
    ''' <summary>
    ''' Date1 is a plain FieldValueTextBox like the descriptive fields, not a date-specific control.
    ''' Besides its five validators it has one extra related control, Date1FvDsHyperLink, which no
    ''' other text field has.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' If the markup ever replaces Date1 with a different control type, this cast throws on
            ' the first read rather than at page compile time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3o: Control Info: Date1RequiredFieldValidator"
    ''' <summary>
    ''' Date1's required-field validator is found and cast the same way as every other field's.
    ''' </summary>
    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3p: Control Info: Date1TextBoxMaxLengthValidator"
    ''' <summary>
    ''' Date1 gets a max-length accessor because it is a text box; the limit value is not visible
    ''' here.
    ''' </summary>
    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3q: Control Info: Date1FieldValueValidator"
    ''' <summary>
    ''' Any rule about what counts as a valid Date1 value is not in this class; the getter only
    ''' locates the validator by ID.
    ''' </summary>
    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3r: Control Info: Date1RecordControlCustomValidator"
    ''' <summary>
    ''' The "RecordControlCustomValidator" suffix distinguishes this from Date1CustomValidator
    ''' below; both exist for Date1.
    ''' </summary>
    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3s: Control Info: Date1CustomValidator"
    ''' <summary>
    ''' This accessor closes Date1's validator set before the hyperlink accessor that follows.
    ''' </summary>
    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3t: Control Info: Date1FvDsHyperLink"
    ''' <summary>
    ''' FvDsHyperLink is written without a namespace, unlike every BaseClasses type above, so it
    ''' binds through the file's Imports or the enclosing namespace. Moving the class to another
    ''' namespace could stop it from resolving.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            ' This is the same recursive search as the other getters, with the ID
            ' "Date1FvDsHyperLink". A control of another type under that ID makes the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property
#End Region

#Region "Section 3u: Control Info: GarageTypeId"
    ''' <summary>
    ''' GarageTypeId is one of only two FieldValueDropDown properties, the other being State. It has
    ''' no max-length accessor, but it does have an extra related control,
    ''' GarageTypeIdFvLlsHyperLink.
    ''' </summary>
    Public ReadOnly Property GarageTypeId() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The ID string matches the property name, as it does for every getter in the class. A
            ' rename must change both, or callers will keep the old property name while the lookup
            ' targets the new ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeId"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
#End Region

#Region "Section 3v: Control Info: GarageTypeIdRequiredFieldValidator"
    ''' <summary>
    ''' Drop-down fields keep a required-field accessor even though they drop the max-length one.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3w: Control Info: GarageTypeIdFieldValueValidator"
    ''' <summary>
    ''' GarageTypeId's field-value validator comes right after the required-field one, because there
    ''' is no max-length validator for this drop-down.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3x: Control Info: GarageTypeIdRecordControlCustomValidator"
    ''' <summary>
    ''' This getter has the same shape as the text fields' record-control validators; only the cast
    ''' target type and the ID differ from the next getter.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3y: Control Info: GarageTypeIdCustomValidator"
    ''' <summary>
    ''' The last of GarageTypeId's four validator accessors.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3z: Control Info: GarageTypeIdFvLlsHyperLink"
    ''' <summary>
    ''' FvLlsHyperLink is an unqualified type name, like FvDsHyperLink on Date1, and resolves
    ''' through the Imports or the enclosing namespace. GarageTypeId is the only field with this
    ''' type.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' A missing control under this ID gives whatever the search returns for no match. A
            ' control of another type throws an InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property
#End Region

#Region "Section 3aa: Control Info: AddressLine1"
    ''' <summary>
    ''' AddressLine1 and AddressLine2 are text boxes with the full set of five validators. City and
    ''' Zip follow the same pattern, while State breaks it by being a drop-down.
    ''' </summary>
    Public ReadOnly Property AddressLine1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Because this lookup is repeated on every read, reading AddressLine1 in a tight loop
            ' means one tree search per iteration.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ab: Control Info: AddressLine1RequiredFieldValidator"
    ''' <summary>
    ''' The required-field validator for AddressLine1 is found by the field ID plus the
    ''' "RequiredFieldValidator" suffix.
    ''' </summary>
    Public ReadOnly Property AddressLine1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ac: Control Info: AddressLine1TextBoxMaxLengthValidator"
    ''' <summary>
    ''' The max-length limit that applies to AddressLine1 is set on the validator in the markup.
    ''' This accessor exposes it for run-time changes.
    ''' </summary>
    Public ReadOnly Property AddressLine1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ad: Control Info: AddressLine1FieldValueValidator"
    ''' <summary>
    ''' Like every field-value accessor, this one exists whatever kind of control the field uses.
    ''' </summary>
    Public ReadOnly Property AddressLine1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ae: Control Info: AddressLine1RecordControlCustomValidator"
    ''' <summary>
    ''' This getter is reached by the same search-and-cast path as all the other validator getters.
    ''' </summary>
    Public ReadOnly Property AddressLine1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3af: Control Info: AddressLine1CustomValidator"
    ''' <summary>
    ''' This closes AddressLine1's validators. AddressLine2 repeats the identical layout with
    ''' "AddressLine2" as its prefix.
    ''' </summary>
    Public ReadOnly Property AddressLine1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ag: Control Info: AddressLine2"
    ''' <summary>
    ''' AddressLine2 mirrors AddressLine1 exactly: same control type, same five validator accessors,
    ''' different ID prefix.
    ''' </summary>
    Public ReadOnly Property AddressLine2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ah: Control Info: AddressLine2RequiredFieldValidator"
    ''' <summary>
    ''' AddressLine2 has its own required-field validator accessor, exactly like AddressLine1.
    ''' Whether the field is actually required depends on the validator's settings in the markup,
    ''' not on this code.
    ''' </summary>
    Public ReadOnly Property AddressLine2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ai: Control Info: AddressLine2TextBoxMaxLengthValidator"
    ''' <summary>
    ''' AddressLine2's max-length validator accessor, found by its suffixed ID.
    ''' </summary>
    Public ReadOnly Property AddressLine2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3aj: Control Info: AddressLine2FieldValueValidator"
    ''' <summary>
    ''' This is AddressLine2's field-value validator. Its checks are defined by the library type,
    ''' not here.
    ''' </summary>
    Public ReadOnly Property AddressLine2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ak: Control Info: AddressLine2RecordControlCustomValidator"
    ''' <summary>
    ''' This is AddressLine2's record-level custom validator, cast to RecordControlCustomValidator.
    ''' </summary>
    Public ReadOnly Property AddressLine2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3al: Control Info: AddressLine2CustomValidator"
    ''' <summary>
    ''' This is AddressLine2's plain custom validator. A control of another type under this ID makes
    ''' the cast throw.
    ''' </summary>
    Public ReadOnly Property AddressLine2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3am: Control Info: City"
    ''' <summary>
    ''' City is a text box with five validator accessors. SellerCity and AgentCity below are
    ''' separate controls with their own IDs and validators.
    ''' </summary>
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The literal "City" has to be unique enough in this row's tree for the search to land
            ' on the intended control. Adding another control with the same ID beneath this row
            ' could change what this getter returns.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3an: Control Info: CityRequiredFieldValidator"
    ''' <summary>
    ''' City's required-field validator accessor.
    ''' </summary>
    Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ao: Control Info: CityTextBoxMaxLengthValidator"
    ''' <summary>
    ''' City's max-length validator accessor. Only text fields carry one.
    ''' </summary>
    Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ap: Control Info: CityFieldValueValidator"
    ''' <summary>
    ''' City's field-value validator accessor.
    ''' </summary>
    Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3aq: Control Info: CityRecordControlCustomValidator"
    ''' <summary>
    ''' City's record-control custom validator accessor.
    ''' </summary>
    Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ar: Control Info: CityCustomValidator"
    ''' <summary>
    ''' City's custom validator accessor, the last of its five.
    ''' </summary>
    Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3as: Control Info: State"
    ''' <summary>
    ''' State is a FieldValueDropDown, whereas SellerState and AgentState further down are
    ''' FieldValueTextBox controls. Code that treats the three state fields alike must allow for the
    ''' different control types.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' If the markup turns State into a text box, this cast throws an InvalidCastException
            ' on first read. The getter would then need its return type changed as well.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
#End Region

#Region "Section 3at: Control Info: StateRequiredFieldValidator"
    ''' <summary>
    ''' State keeps a required-field accessor, like GarageTypeId, the other drop-down.
    ''' </summary>
    Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3au: Control Info: StateFieldValueValidator"
    ''' <summary>
    ''' There is no max-length accessor before this one, because State is a drop-down.
    ''' </summary>
    Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3av: Control Info: StateRecordControlCustomValidator"
    ''' <summary>
    ''' State's record-control custom validator, cast to the BaseClasses type.
    ''' </summary>
    Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3aw: Control Info: StateCustomValidator"
    ''' <summary>
    ''' This is the fourth and last validator accessor for State, matching the count for
    ''' GarageTypeId.
    ''' </summary>
    Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ax: Control Info: Zip"
    ''' <summary>
    ''' Zip is a text box, not a numeric control. Nothing in this class parses or formats its value.
    ''' </summary>
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' A rename of the Zip control in the markup must be matched here and in the five
            ' validator IDs that start with "Zip".
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ay: Control Info: ZipRequiredFieldValidator"
    ''' <summary>
    ''' Zip's required-field validator accessor.
    ''' </summary>
    Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3az: Control Info: ZipTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Zip's max-length validator accessor. The actual length limit sits on the control in the
    ''' markup.
    ''' </summary>
    Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ba: Control Info: ZipFieldValueValidator"
    ''' <summary>
    ''' Zip's field-value validator accessor.
    ''' </summary>
    Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3bb: Control Info: ZipRecordControlCustomValidator"
    ''' <summary>
    ''' Zip's record-control custom validator accessor.
    ''' </summary>
    Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bc: Control Info: ZipCustomValidator"
    ''' <summary>
    ''' Zip's custom validator accessor, which ends the property-address block before the seller
    ''' fields begin.
    ''' </summary>
    Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bd: Control Info: SellerID"
    ''' <summary>
    ''' SellerID is a FieldValueTextBox, not a drop-down, so any ID it holds is entered as text. It
    ''' starts a run of seller text fields, each with the same five validator accessors.
    ''' </summary>
    Public ReadOnly Property SellerID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Each Seller getter searches independently, and none depends on another having been
            ' read first.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3be: Control Info: SellerIDRequiredFieldValidator"
    ''' <summary>
    ''' SellerID's required-field validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3bf: Control Info: SellerIDTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerID's max-length validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3bg: Control Info: SellerIDFieldValueValidator"
    ''' <summary>
    ''' SellerID's field-value validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3bh: Control Info: SellerIDRecordControlCustomValidator"
    ''' <summary>
    ''' SellerID's record-control custom validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bi: Control Info: SellerIDCustomValidator"
    ''' <summary>
    ''' SellerID's custom validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bj: Control Info: SellerTitle"
    ''' <summary>
    ''' SellerTitle follows the standard text-field layout. Its five validator IDs all begin with
    ''' "SellerTitle".
    ''' </summary>
    Public ReadOnly Property SellerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3bk: Control Info: SellerTitleRequiredFieldValidator"
    ''' <summary>
    ''' SellerTitle's required-field validator, found by its suffixed ID.
    ''' </summary>
    Public ReadOnly Property SellerTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3bl: Control Info: SellerTitleTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerTitle's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3bm: Control Info: SellerTitleFieldValueValidator"
    ''' <summary>
    ''' SellerTitle's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3bn: Control Info: SellerTitleRecordControlCustomValidator"
    ''' <summary>
    ''' SellerTitle's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bo: Control Info: SellerTitleCustomValidator"
    ''' <summary>
    ''' SellerTitle's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bp: Control Info: SellerAddress1"
    ''' <summary>
    ''' SellerAddress1 is distinct from AddressLine1 above: a different ID, a different control and
    ''' a different set of validators.
    ''' </summary>
    Public ReadOnly Property SellerAddress1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Mixing up "SellerAddress1" with "AddressLine1" in this literal would silently return
            ' the wrong text box, since both controls have the same type and the cast would
            ' succeed.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3bq: Control Info: SellerAddress1RequiredFieldValidator"
    ''' <summary>
    ''' SellerAddress1's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3br: Control Info: SellerAddress1TextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerAddress1's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3bs: Control Info: SellerAddress1FieldValueValidator"
    ''' <summary>
    ''' SellerAddress1's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3bt: Control Info: SellerAddress1RecordControlCustomValidator"
    ''' <summary>
    ''' SellerAddress1's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bu: Control Info: SellerAddress1CustomValidator"
    ''' <summary>
    ''' SellerAddress1's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3bv: Control Info: SellerAddress2"
    ''' <summary>
    ''' SellerAddress2 repeats the SellerAddress1 layout under the "SellerAddress2" prefix.
    ''' </summary>
    Public ReadOnly Property SellerAddress2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3bw: Control Info: SellerAddress2RequiredFieldValidator"
    ''' <summary>
    ''' SellerAddress2's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3bx: Control Info: SellerAddress2TextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerAddress2's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3by: Control Info: SellerAddress2FieldValueValidator"
    ''' <summary>
    ''' SellerAddress2's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3bz: Control Info: SellerAddress2RecordControlCustomValidator"
    ''' <summary>
    ''' SellerAddress2's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ca: Control Info: SellerAddress2CustomValidator"
    ''' <summary>
    ''' SellerAddress2's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerAddress2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cb: Control Info: SellerCity"
    ''' <summary>
    ''' SellerCity is a text box like City, but a separate control with its own ID and validators.
    ''' </summary>
    Public ReadOnly Property SellerCity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3cc: Control Info: SellerCityRequiredFieldValidator"
    ''' <summary>
    ''' SellerCity's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerCityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3cd: Control Info: SellerCityTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerCity's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerCityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ce: Control Info: SellerCityFieldValueValidator"
    ''' <summary>
    ''' SellerCity's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerCityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3cf: Control Info: SellerCityRecordControlCustomValidator"
    ''' <summary>
    ''' SellerCity's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerCityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cg: Control Info: SellerCityCustomValidator"
    ''' <summary>
    ''' SellerCity's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerCityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ch: Control Info: SellerState"
    ''' <summary>
    ''' SellerState is a FieldValueTextBox, unlike the State drop-down. Unlike State, it therefore
    ''' has a max-length validator accessor.
    ''' </summary>
    Public ReadOnly Property SellerState() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Casting to FieldValueTextBox here while State casts to FieldValueDropDown means the
            ' two fields cannot share one helper that assumes a single control type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerState"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ci: Control Info: SellerStateRequiredFieldValidator"
    ''' <summary>
    ''' SellerState's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerStateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3cj: Control Info: SellerStateTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerState's max-length validator, which State, as a drop-down, does not have.
    ''' </summary>
    Public ReadOnly Property SellerStateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ck: Control Info: SellerStateFieldValueValidator"
    ''' <summary>
    ''' SellerState's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerStateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3cl: Control Info: SellerStateRecordControlCustomValidator"
    ''' <summary>
    ''' SellerState's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerStateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cm: Control Info: SellerStateCustomValidator"
    ''' <summary>
    ''' SellerState's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerStateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cn: Control Info: SellerZip"
    ''' <summary>
    ''' SellerZip is a text box with the same layout as Zip.
    ''' </summary>
    Public ReadOnly Property SellerZip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3co: Control Info: SellerZipRequiredFieldValidator"
    ''' <summary>
    ''' SellerZip's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3cp: Control Info: SellerZipTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerZip's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3cq: Control Info: SellerZipFieldValueValidator"
    ''' <summary>
    ''' SellerZip's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3cr: Control Info: SellerZipRecordControlCustomValidator"
    ''' <summary>
    ''' SellerZip's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cs: Control Info: SellerZipCustomValidator"
    ''' <summary>
    ''' SellerZip's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ct: Control Info: SellerCountry"
    ''' <summary>
    ''' SellerCountry has no counterpart among the property-address fields; only the seller and
    ''' agent groups include a country text box.
    ''' </summary>
    Public ReadOnly Property SellerCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountry"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3cu: Control Info: SellerCountryRequiredFieldValidator"
    ''' <summary>
    ''' SellerCountry's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3cv: Control Info: SellerCountryTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerCountry's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3cw: Control Info: SellerCountryFieldValueValidator"
    ''' <summary>
    ''' SellerCountry's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3cx: Control Info: SellerCountryRecordControlCustomValidator"
    ''' <summary>
    ''' SellerCountry's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cy: Control Info: SellerCountryCustomValidator"
    ''' <summary>
    ''' SellerCountry's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3cz: Control Info: SellerTelephone"
    ''' <summary>
    ''' SellerTelephone and SellerTelephone2 are two separate text boxes. The trailing 2 is part of
    ''' the ID, so "SellerTelephone" never matches the second control.
    ''' </summary>
    Public ReadOnly Property SellerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3da: Control Info: SellerTelephoneRequiredFieldValidator"
    ''' <summary>
    ''' SellerTelephone's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3db: Control Info: SellerTelephoneTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerTelephone's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3dc: Control Info: SellerTelephoneFieldValueValidator"
    ''' <summary>
    ''' SellerTelephone's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3dd: Control Info: SellerTelephoneRecordControlCustomValidator"
    ''' <summary>
    ''' SellerTelephone's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3de: Control Info: SellerTelephoneCustomValidator"
    ''' <summary>
    ''' SellerTelephone's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3df: Control Info: SellerTelephone2"
    ''' <summary>
    ''' SellerTelephone2 has its own full set of five validators, independent of SellerTelephone's.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Because the search looks for the exact string "SellerTelephone2", the similar ID
            ' "SellerTelephone" does not interfere here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3dg: Control Info: SellerTelephone2RequiredFieldValidator"
    ''' <summary>
    ''' SellerTelephone2's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3dh: Control Info: SellerTelephone2TextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerTelephone2's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3di: Control Info: SellerTelephone2FieldValueValidator"
    ''' <summary>
    ''' SellerTelephone2's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3dj: Control Info: SellerTelephone2RecordControlCustomValidator"
    ''' <summary>
    ''' SellerTelephone2's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dk: Control Info: SellerTelephone2CustomValidator"
    ''' <summary>
    ''' SellerTelephone2's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerTelephone2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dl: Control Info: SellerFax"
    ''' <summary>
    ''' SellerFax is a text box with the standard five validators.
    ''' </summary>
    Public ReadOnly Property SellerFax() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFax"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3dm: Control Info: SellerFaxRequiredFieldValidator"
    ''' <summary>
    ''' SellerFax's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerFaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3dn: Control Info: SellerFaxTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerFax's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerFaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3do: Control Info: SellerFaxFieldValueValidator"
    ''' <summary>
    ''' SellerFax's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerFaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3dp: Control Info: SellerFaxRecordControlCustomValidator"
    ''' <summary>
    ''' SellerFax's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerFaxRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dq: Control Info: SellerFaxCustomValidator"
    ''' <summary>
    ''' SellerFax's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerFaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dr: Control Info: SellerEmail"
    ''' <summary>
    ''' SellerEmail is a plain FieldValueTextBox. No address-format check appears in this class; any
    ''' such rule would sit on one of the validators found below.
    ''' </summary>
    Public ReadOnly Property SellerEmail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ds: Control Info: SellerEmailRequiredFieldValidator"
    ''' <summary>
    ''' SellerEmail's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerEmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3dt: Control Info: SellerEmailTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerEmail's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerEmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3du: Control Info: SellerEmailFieldValueValidator"
    ''' <summary>
    ''' SellerEmail's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerEmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3dv: Control Info: SellerEmailRecordControlCustomValidator"
    ''' <summary>
    ''' SellerEmail's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerEmailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dw: Control Info: SellerEmailCustomValidator"
    ''' <summary>
    ''' SellerEmail's custom validator.
    ''' </summary>
    Public ReadOnly Property SellerEmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3dx: Control Info: SellerWebPage"
    ''' <summary>
    ''' SellerWebPage ends the seller group. The agent group that follows repeats the same thirteen
    ''' fields with the "Agent" prefix.
    ''' </summary>
    Public ReadOnly Property SellerWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3dy: Control Info: SellerWebPageRequiredFieldValidator"
    ''' <summary>
    ''' SellerWebPage's required-field validator.
    ''' </summary>
    Public ReadOnly Property SellerWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3dz: Control Info: SellerWebPageTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SellerWebPage's max-length validator.
    ''' </summary>
    Public ReadOnly Property SellerWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ea: Control Info: SellerWebPageFieldValueValidator"
    ''' <summary>
    ''' SellerWebPage's field-value validator.
    ''' </summary>
    Public ReadOnly Property SellerWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3eb: Control Info: SellerWebPageRecordControlCustomValidator"
    ''' <summary>
    ''' SellerWebPage's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SellerWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ec: Control Info: SellerWebPageCustomValidator"
    ''' <summary>
    ''' SellerWebPage's custom validator, the last seller accessor.
    ''' </summary>
    Public ReadOnly Property SellerWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ed: Control Info: AgentID"
    ''' <summary>
    ''' AgentID begins the agent group. Its layout matches SellerID's exactly: the same control type
    ''' and the same five validator accessors.
    ''' </summary>
    Public ReadOnly Property AgentID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Copying a Seller getter to make an Agent one requires changing both the property
            ' name and the literal. Missing the literal would return the seller's control under an
            ' agent name.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ee: Control Info: AgentIDRequiredFieldValidator"
    ''' <summary>
    ''' AgentID's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ef: Control Info: AgentIDTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentID's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3eg: Control Info: AgentIDFieldValueValidator"
    ''' <summary>
    ''' AgentID's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3eh: Control Info: AgentIDRecordControlCustomValidator"
    ''' <summary>
    ''' AgentID's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ei: Control Info: AgentIDCustomValidator"
    ''' <summary>
    ''' AgentID's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ej: Control Info: AgentTitle"
    ''' <summary>
    ''' AgentTitle matches SellerTitle in type and validator layout.
    ''' </summary>
    Public ReadOnly Property AgentTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ek: Control Info: AgentTitleRequiredFieldValidator"
    ''' <summary>
    ''' AgentTitle's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3el: Control Info: AgentTitleTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentTitle's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3em: Control Info: AgentTitleFieldValueValidator"
    ''' <summary>
    ''' AgentTitle's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3en: Control Info: AgentTitleRecordControlCustomValidator"
    ''' <summary>
    ''' AgentTitle's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3eo: Control Info: AgentTitleCustomValidator"
    ''' <summary>
    ''' AgentTitle's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ep: Control Info: AgentAddress1"
    ''' <summary>
    ''' AgentAddress1 is the agent counterpart of SellerAddress1.
    ''' </summary>
    Public ReadOnly Property AgentAddress1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3eq: Control Info: AgentAddress1RequiredFieldValidator"
    ''' <summary>
    ''' AgentAddress1's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3er: Control Info: AgentAddress1TextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentAddress1's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3es: Control Info: AgentAddress1FieldValueValidator"
    ''' <summary>
    ''' AgentAddress1's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3et: Control Info: AgentAddress1RecordControlCustomValidator"
    ''' <summary>
    ''' AgentAddress1's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3eu: Control Info: AgentAddress1CustomValidator"
    ''' <summary>
    ''' AgentAddress1's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ev: Control Info: AgentAddress2"
    ''' <summary>
    ''' AgentAddress2 is the agent counterpart of SellerAddress2.
    ''' </summary>
    Public ReadOnly Property AgentAddress2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ew: Control Info: AgentAddress2RequiredFieldValidator"
    ''' <summary>
    ''' AgentAddress2's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ex: Control Info: AgentAddress2TextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentAddress2's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ey: Control Info: AgentAddress2FieldValueValidator"
    ''' <summary>
    ''' AgentAddress2's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ez: Control Info: AgentAddress2RecordControlCustomValidator"
    ''' <summary>
    ''' AgentAddress2's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fa: Control Info: AgentAddress2CustomValidator"
    ''' <summary>
    ''' AgentAddress2's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentAddress2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fb: Control Info: AgentCity"
    ''' <summary>
    ''' AgentCity is the agent counterpart of SellerCity.
    ''' </summary>
    Public ReadOnly Property AgentCity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3fc: Control Info: AgentCityRequiredFieldValidator"
    ''' <summary>
    ''' AgentCity's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentCityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3fd: Control Info: AgentCityTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentCity's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentCityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3fe: Control Info: AgentCityFieldValueValidator"
    ''' <summary>
    ''' AgentCity's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentCityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ff: Control Info: AgentCityRecordControlCustomValidator"
    ''' <summary>
    ''' AgentCity's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentCityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fg: Control Info: AgentCityCustomValidator"
    ''' <summary>
    ''' AgentCity's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentCityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fh: Control Info: AgentState"
    ''' <summary>
    ''' AgentState is a text box like SellerState, not a drop-down like State, so it also carries a
    ''' max-length accessor.
    ''' </summary>
    Public ReadOnly Property AgentState() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentState"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3fi: Control Info: AgentStateRequiredFieldValidator"
    ''' <summary>
    ''' AgentState's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentStateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3fj: Control Info: AgentStateTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentState's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentStateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3fk: Control Info: AgentStateFieldValueValidator"
    ''' <summary>
    ''' AgentState's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentStateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3fl: Control Info: AgentStateRecordControlCustomValidator"
    ''' <summary>
    ''' AgentState's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentStateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fm: Control Info: AgentStateCustomValidator"
    ''' <summary>
    ''' AgentState's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentStateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fn: Control Info: AgentZip"
    ''' <summary>
    ''' AgentZip is the agent counterpart of SellerZip.
    ''' </summary>
    Public ReadOnly Property AgentZip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3fo: Control Info: AgentZipRequiredFieldValidator"
    ''' <summary>
    ''' AgentZip's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3fp: Control Info: AgentZipTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentZip's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3fq: Control Info: AgentZipFieldValueValidator"
    ''' <summary>
    ''' AgentZip's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3fr: Control Info: AgentZipRecordControlCustomValidator"
    ''' <summary>
    ''' AgentZip's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fs: Control Info: AgentZipCustomValidator"
    ''' <summary>
    ''' AgentZip's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ft: Control Info: AgentCountry"
    ''' <summary>
    ''' AgentCountry is the agent counterpart of SellerCountry.
    ''' </summary>
    Public ReadOnly Property AgentCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountry"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3fu: Control Info: AgentCountryRequiredFieldValidator"
    ''' <summary>
    ''' AgentCountry's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3fv: Control Info: AgentCountryTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentCountry's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3fw: Control Info: AgentCountryFieldValueValidator"
    ''' <summary>
    ''' AgentCountry's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3fx: Control Info: AgentCountryRecordControlCustomValidator"
    ''' <summary>
    ''' AgentCountry's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fy: Control Info: AgentCountryCustomValidator"
    ''' <summary>
    ''' AgentCountry's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3fz: Control Info: AgentTelephone"
    ''' <summary>
    ''' AgentTelephone is the agent counterpart of SellerTelephone.
    ''' </summary>
    Public ReadOnly Property AgentTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ga: Control Info: AgentTelephoneRequiredFieldValidator"
    ''' <summary>
    ''' AgentTelephone's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3gb: Control Info: AgentTelephoneTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentTelephone's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3gc: Control Info: AgentTelephoneFieldValueValidator"
    ''' <summary>
    ''' AgentTelephone's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3gd: Control Info: AgentTelephoneRecordControlCustomValidator"
    ''' <summary>
    ''' AgentTelephone's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ge: Control Info: AgentTelephoneCustomValidator"
    ''' <summary>
    ''' AgentTelephone's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gf: Control Info: AgentTelephone2"
    ''' <summary>
    ''' AgentTelephone2 is a separate control from AgentTelephone; the trailing 2 is part of every
    ''' one of its IDs.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3gg: Control Info: AgentTelephone2RequiredFieldValidator"
    ''' <summary>
    ''' AgentTelephone2's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3gh: Control Info: AgentTelephone2TextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentTelephone2's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3gi: Control Info: AgentTelephone2FieldValueValidator"
    ''' <summary>
    ''' AgentTelephone2's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3gj: Control Info: AgentTelephone2RecordControlCustomValidator"
    ''' <summary>
    ''' AgentTelephone2's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gk: Control Info: AgentTelephone2CustomValidator"
    ''' <summary>
    ''' AgentTelephone2's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentTelephone2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gl: Control Info: AgentFax"
    ''' <summary>
    ''' AgentFax is the agent counterpart of SellerFax.
    ''' </summary>
    Public ReadOnly Property AgentFax() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFax"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3gm: Control Info: AgentFaxRequiredFieldValidator"
    ''' <summary>
    ''' AgentFax's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentFaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3gn: Control Info: AgentFaxTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentFax's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentFaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3go: Control Info: AgentFaxFieldValueValidator"
    ''' <summary>
    ''' AgentFax's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentFaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3gp: Control Info: AgentFaxRecordControlCustomValidator"
    ''' <summary>
    ''' AgentFax's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentFaxRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gq: Control Info: AgentFaxCustomValidator"
    ''' <summary>
    ''' AgentFax's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentFaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gr: Control Info: AgentEmail"
    ''' <summary>
    ''' AgentEmail is the agent counterpart of SellerEmail and is also a plain text box.
    ''' </summary>
    Public ReadOnly Property AgentEmail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3gs: Control Info: AgentEmailRequiredFieldValidator"
    ''' <summary>
    ''' AgentEmail's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentEmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3gt: Control Info: AgentEmailTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentEmail's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentEmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3gu: Control Info: AgentEmailFieldValueValidator"
    ''' <summary>
    ''' AgentEmail's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentEmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3gv: Control Info: AgentEmailRecordControlCustomValidator"
    ''' <summary>
    ''' AgentEmail's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentEmailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gw: Control Info: AgentEmailCustomValidator"
    ''' <summary>
    ''' AgentEmail's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentEmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3gx: Control Info: AgentWebPage"
    ''' <summary>
    ''' AgentWebPage ends the agent group. The fields after it describe the listing itself rather
    ''' than a person.
    ''' </summary>
    Public ReadOnly Property AgentWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3gy: Control Info: AgentWebPageRequiredFieldValidator"
    ''' <summary>
    ''' AgentWebPage's required-field validator.
    ''' </summary>
    Public ReadOnly Property AgentWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3gz: Control Info: AgentWebPageTextBoxMaxLengthValidator"
    ''' <summary>
    ''' AgentWebPage's max-length validator.
    ''' </summary>
    Public ReadOnly Property AgentWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ha: Control Info: AgentWebPageFieldValueValidator"
    ''' <summary>
    ''' AgentWebPage's field-value validator.
    ''' </summary>
    Public ReadOnly Property AgentWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3hb: Control Info: AgentWebPageRecordControlCustomValidator"
    ''' <summary>
    ''' AgentWebPage's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AgentWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hc: Control Info: AgentWebPageCustomValidator"
    ''' <summary>
    ''' AgentWebPage's custom validator.
    ''' </summary>
    Public ReadOnly Property AgentWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hd: Control Info: Currency"
    ''' <summary>
    ''' Currency is a text box, not a drop-down of fixed choices. Its value is whatever is typed,
    ''' limited only by its validators.
    ''' </summary>
    Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3he: Control Info: CurrencyRequiredFieldValidator"
    ''' <summary>
    ''' Currency's required-field validator.
    ''' </summary>
    Public ReadOnly Property CurrencyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3hf: Control Info: CurrencyTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Currency's max-length validator.
    ''' </summary>
    Public ReadOnly Property CurrencyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3hg: Control Info: CurrencyFieldValueValidator"
    ''' <summary>
    ''' Currency's field-value validator.
    ''' </summary>
    Public ReadOnly Property CurrencyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3hh: Control Info: CurrencyRecordControlCustomValidator"
    ''' <summary>
    ''' Currency's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property CurrencyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hi: Control Info: CurrencyCustomValidator"
    ''' <summary>
    ''' Currency's custom validator.
    ''' </summary>
    Public ReadOnly Property CurrencyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hj: Control Info: ListPrice"
    ''' <summary>
    ''' ListPrice, RepairCosts and SalesPrice are all FieldValueTextBox controls. Nothing in this
    ''' class converts their text to numbers or compares them with one another.
    ''' </summary>
    Public ReadOnly Property ListPrice() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' A numeric control type in the markup here would break this cast, because the getter
            ' expects FieldValueTextBox.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPrice"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3hk: Control Info: ListPriceRequiredFieldValidator"
    ''' <summary>
    ''' ListPrice's required-field validator.
    ''' </summary>
    Public ReadOnly Property ListPriceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3hl: Control Info: ListPriceTextBoxMaxLengthValidator"
    ''' <summary>
    ''' ListPrice's max-length validator. The length limit is counted in characters of text, since
    ''' the field is a text box.
    ''' </summary>
    Public ReadOnly Property ListPriceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3hm: Control Info: ListPriceFieldValueValidator"
    ''' <summary>
    ''' ListPrice's field-value validator.
    ''' </summary>
    Public ReadOnly Property ListPriceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3hn: Control Info: ListPriceRecordControlCustomValidator"
    ''' <summary>
    ''' ListPrice's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property ListPriceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ho: Control Info: ListPriceCustomValidator"
    ''' <summary>
    ''' ListPrice's custom validator.
    ''' </summary>
    Public ReadOnly Property ListPriceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hp: Control Info: RepairCosts"
    ''' <summary>
    ''' RepairCosts uses the same text-box layout as ListPrice.
    ''' </summary>
    Public ReadOnly Property RepairCosts() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCosts"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3hq: Control Info: RepairCostsRequiredFieldValidator"
    ''' <summary>
    ''' RepairCosts' required-field validator.
    ''' </summary>
    Public ReadOnly Property RepairCostsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3hr: Control Info: RepairCostsTextBoxMaxLengthValidator"
    ''' <summary>
    ''' RepairCosts' max-length validator.
    ''' </summary>
    Public ReadOnly Property RepairCostsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3hs: Control Info: RepairCostsFieldValueValidator"
    ''' <summary>
    ''' RepairCosts' field-value validator.
    ''' </summary>
    Public ReadOnly Property RepairCostsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ht: Control Info: RepairCostsRecordControlCustomValidator"
    ''' <summary>
    ''' RepairCosts' record-control custom validator.
    ''' </summary>
    Public ReadOnly Property RepairCostsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hu: Control Info: RepairCostsCustomValidator"
    ''' <summary>
    ''' RepairCosts' custom validator.
    ''' </summary>
    Public ReadOnly Property RepairCostsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3hv: Control Info: SalesPrice"
    ''' <summary>
    ''' SalesPrice uses the same text-box layout as ListPrice and RepairCosts.
    ''' </summary>
    Public ReadOnly Property SalesPrice() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPrice"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3hw: Control Info: SalesPriceRequiredFieldValidator"
    ''' <summary>
    ''' SalesPrice's required-field validator.
    ''' </summary>
    Public ReadOnly Property SalesPriceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3hx: Control Info: SalesPriceTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SalesPrice's max-length validator.
    ''' </summary>
    Public ReadOnly Property SalesPriceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3hy: Control Info: SalesPriceFieldValueValidator"
    ''' <summary>
    ''' SalesPrice's field-value validator.
    ''' </summary>
    Public ReadOnly Property SalesPriceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3hz: Control Info: SalesPriceRecordControlCustomValidator"
    ''' <summary>
    ''' SalesPrice's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SalesPriceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ia: Control Info: SalesPriceCustomValidator"
    ''' <summary>
    ''' SalesPrice's custom validator.
    ''' </summary>
    Public ReadOnly Property SalesPriceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ib: Control Info: Style1"
    ''' <summary>
    ''' Style1 is a text box. The trailing 1 belongs to the ID, and the class has no Style2.
    ''' </summary>
    Public ReadOnly Property Style1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ic: Control Info: Style1RequiredFieldValidator"
    ''' <summary>
    ''' Style1's required-field validator.
    ''' </summary>
    Public ReadOnly Property Style1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3id: Control Info: Style1TextBoxMaxLengthValidator"
    ''' <summary>
    ''' Style1's max-length validator.
    ''' </summary>
    Public ReadOnly Property Style1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ie: Control Info: Style1FieldValueValidator"
    ''' <summary>
    ''' Style1's field-value validator.
    ''' </summary>
    Public ReadOnly Property Style1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3if: Control Info: Style1RecordControlCustomValidator"
    ''' <summary>
    ''' Style1's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property Style1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ig: Control Info: Style1CustomValidator"
    ''' <summary>
    ''' Style1's custom validator.
    ''' </summary>
    Public ReadOnly Property Style1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ih: Control Info: SiteView"
    ''' <summary>
    ''' SiteView is a text box with the standard five validators.
    ''' </summary>
    Public ReadOnly Property SiteView() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteView"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ii: Control Info: SiteViewRequiredFieldValidator"
    ''' <summary>
    ''' SiteView's required-field validator.
    ''' </summary>
    Public ReadOnly Property SiteViewRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ij: Control Info: SiteViewTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SiteView's max-length validator.
    ''' </summary>
    Public ReadOnly Property SiteViewTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ik: Control Info: SiteViewFieldValueValidator"
    ''' <summary>
    ''' SiteView's field-value validator.
    ''' </summary>
    Public ReadOnly Property SiteViewFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3il: Control Info: SiteViewRecordControlCustomValidator"
    ''' <summary>
    ''' SiteView's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SiteViewRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3im: Control Info: SiteViewCustomValidator"
    ''' <summary>
    ''' SiteView's custom validator.
    ''' </summary>
    Public ReadOnly Property SiteViewCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3in: Control Info: SquareFeet"
    ''' <summary>
    ''' SquareFeet, Rooms, Bathrooms, Bedrooms and YearBuilt are all text boxes. Any numeric range
    ''' checks would come from their validators, not from this class.
    ''' </summary>
    Public ReadOnly Property SquareFeet() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' As with the price fields, a numeric control type here would make this cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeet"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3io: Control Info: SquareFeetRequiredFieldValidator"
    ''' <summary>
    ''' SquareFeet's required-field validator.
    ''' </summary>
    Public ReadOnly Property SquareFeetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3ip: Control Info: SquareFeetTextBoxMaxLengthValidator"
    ''' <summary>
    ''' SquareFeet's max-length validator.
    ''' </summary>
    Public ReadOnly Property SquareFeetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3iq: Control Info: SquareFeetFieldValueValidator"
    ''' <summary>
    ''' SquareFeet's field-value validator.
    ''' </summary>
    Public ReadOnly Property SquareFeetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ir: Control Info: SquareFeetRecordControlCustomValidator"
    ''' <summary>
    ''' SquareFeet's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property SquareFeetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3is: Control Info: SquareFeetCustomValidator"
    ''' <summary>
    ''' SquareFeet's custom validator.
    ''' </summary>
    Public ReadOnly Property SquareFeetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3it: Control Info: Rooms"
    ''' <summary>
    ''' Rooms is a text box like SquareFeet.
    ''' </summary>
    Public ReadOnly Property Rooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Rooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3iu: Control Info: RoomsRequiredFieldValidator"
    ''' <summary>
    ''' Rooms' required-field validator.
    ''' </summary>
    Public ReadOnly Property RoomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3iv: Control Info: RoomsTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Rooms' max-length validator.
    ''' </summary>
    Public ReadOnly Property RoomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3iw: Control Info: RoomsFieldValueValidator"
    ''' <summary>
    ''' Rooms' field-value validator.
    ''' </summary>
    Public ReadOnly Property RoomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ix: Control Info: RoomsRecordControlCustomValidator"
    ''' <summary>
    ''' Rooms' record-control custom validator.
    ''' </summary>
    Public ReadOnly Property RoomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3iy: Control Info: RoomsCustomValidator"
    ''' <summary>
    ''' Rooms' custom validator.
    ''' </summary>
    Public ReadOnly Property RoomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3iz: Control Info: Bathrooms"
    ''' <summary>
    ''' Bathrooms is a text box like Rooms.
    ''' </summary>
    Public ReadOnly Property Bathrooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bathrooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3ja: Control Info: BathroomsRequiredFieldValidator"
    ''' <summary>
    ''' Bathrooms' required-field validator.
    ''' </summary>
    Public ReadOnly Property BathroomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3jb: Control Info: BathroomsTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Bathrooms' max-length validator.
    ''' </summary>
    Public ReadOnly Property BathroomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3jc: Control Info: BathroomsFieldValueValidator"
    ''' <summary>
    ''' Bathrooms' field-value validator.
    ''' </summary>
    Public ReadOnly Property BathroomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3jd: Control Info: BathroomsRecordControlCustomValidator"
    ''' <summary>
    ''' Bathrooms' record-control custom validator.
    ''' </summary>
    Public ReadOnly Property BathroomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3je: Control Info: BathroomsCustomValidator"
    ''' <summary>
    ''' Bathrooms' custom validator.
    ''' </summary>
    Public ReadOnly Property BathroomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jf: Control Info: Bedrooms"
    ''' <summary>
    ''' Bedrooms is a text box like Rooms.
    ''' </summary>
    Public ReadOnly Property Bedrooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bedrooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3jg: Control Info: BedroomsRequiredFieldValidator"
    ''' <summary>
    ''' Bedrooms' required-field validator.
    ''' </summary>
    Public ReadOnly Property BedroomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3jh: Control Info: BedroomsTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Bedrooms' max-length validator.
    ''' </summary>
    Public ReadOnly Property BedroomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ji: Control Info: BedroomsFieldValueValidator"
    ''' <summary>
    ''' Bedrooms' field-value validator.
    ''' </summary>
    Public ReadOnly Property BedroomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3jj: Control Info: BedroomsRecordControlCustomValidator"
    ''' <summary>
    ''' Bedrooms' record-control custom validator.
    ''' </summary>
    Public ReadOnly Property BedroomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jk: Control Info: BedroomsCustomValidator"
    ''' <summary>
    ''' Bedrooms' custom validator.
    ''' </summary>
    Public ReadOnly Property BedroomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jl: Control Info: YearBuilt"
    ''' <summary>
    ''' YearBuilt is a text box, not a date control. Nothing here checks that its value is a year.
    ''' </summary>
    Public ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3jm: Control Info: YearBuiltRequiredFieldValidator"
    ''' <summary>
    ''' YearBuilt's required-field validator.
    ''' </summary>
    Public ReadOnly Property YearBuiltRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3jn: Control Info: YearBuiltTextBoxMaxLengthValidator"
    ''' <summary>
    ''' YearBuilt's max-length validator.
    ''' </summary>
    Public ReadOnly Property YearBuiltTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3jo: Control Info: YearBuiltFieldValueValidator"
    ''' <summary>
    ''' YearBuilt's field-value validator.
    ''' </summary>
    Public ReadOnly Property YearBuiltFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3jp: Control Info: YearBuiltRecordControlCustomValidator"
    ''' <summary>
    ''' YearBuilt's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property YearBuiltRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jq: Control Info: YearBuiltCustomValidator"
    ''' <summary>
    ''' YearBuilt's custom validator.
    ''' </summary>
    Public ReadOnly Property YearBuiltCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jr: Control Info: Heat"
    ''' <summary>
    ''' Heat is the last text field. Every data field after it is a FieldValueCheckBox.
    ''' </summary>
    Public ReadOnly Property Heat() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Heat"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
#End Region

#Region "Section 3js: Control Info: HeatRequiredFieldValidator"
    ''' <summary>
    ''' Heat's required-field validator.
    ''' </summary>
    Public ReadOnly Property HeatRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
#End Region

#Region "Section 3jt: Control Info: HeatTextBoxMaxLengthValidator"
    ''' <summary>
    ''' Heat's max-length validator.
    ''' </summary>
    Public ReadOnly Property HeatTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
#End Region

#Region "Section 3ju: Control Info: HeatFieldValueValidator"
    ''' <summary>
    ''' Heat's field-value validator.
    ''' </summary>
    Public ReadOnly Property HeatFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3jv: Control Info: HeatRecordControlCustomValidator"
    ''' <summary>
    ''' Heat's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property HeatRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jw: Control Info: HeatCustomValidator"
    ''' <summary>
    ''' Heat's custom validator, the last text-field accessor in the class.
    ''' </summary>
    Public ReadOnly Property HeatCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3jx: Control Info: Pool"
    ''' <summary>
    ''' Pool starts the run of check-box fields. Each check box has exactly three validator
    ''' accessors, field-value, record-control custom and custom, with no required-field or
    ''' max-length one.
    ''' </summary>
    Public ReadOnly Property Pool() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            ' Casting to FieldValueCheckBox means a markup change to a drop-down or text box for
            ' Pool would throw here on first read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pool"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3jy: Control Info: PoolFieldValueValidator"
    ''' <summary>
    ''' This is the first of Pool's three validator accessors. There is no required-field accessor
    ''' before it, unlike the text fields.
    ''' </summary>
    Public ReadOnly Property PoolFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3jz: Control Info: PoolRecordControlCustomValidator"
    ''' <summary>
    ''' Pool's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property PoolRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ka: Control Info: PoolCustomValidator"
    ''' <summary>
    ''' Pool's custom validator, the last of its three.
    ''' </summary>
    Public ReadOnly Property PoolCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kb: Control Info: AirConditioning"
    ''' <summary>
    ''' AirConditioning follows the check-box layout: one control and three validator accessors.
    ''' </summary>
    Public ReadOnly Property AirConditioning() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioning"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3kc: Control Info: AirConditioningFieldValueValidator"
    ''' <summary>
    ''' AirConditioning's field-value validator.
    ''' </summary>
    Public ReadOnly Property AirConditioningFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kd: Control Info: AirConditioningRecordControlCustomValidator"
    ''' <summary>
    ''' AirConditioning's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property AirConditioningRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ke: Control Info: AirConditioningCustomValidator"
    ''' <summary>
    ''' AirConditioning's custom validator.
    ''' </summary>
    Public ReadOnly Property AirConditioningCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kf: Control Info: CompactorTrash"
    ''' <summary>
    ''' CompactorTrash is a check box with the same three validator accessors as Pool.
    ''' </summary>
    Public ReadOnly Property CompactorTrash() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrash"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3kg: Control Info: CompactorTrashFieldValueValidator"
    ''' <summary>
    ''' CompactorTrash's field-value validator.
    ''' </summary>
    Public ReadOnly Property CompactorTrashFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kh: Control Info: CompactorTrashRecordControlCustomValidator"
    ''' <summary>
    ''' CompactorTrash's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property CompactorTrashRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ki: Control Info: CompactorTrashCustomValidator"
    ''' <summary>
    ''' CompactorTrash's custom validator.
    ''' </summary>
    Public ReadOnly Property CompactorTrashCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kj: Control Info: Dishwasher"
    ''' <summary>
    ''' Dishwasher is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Dishwasher() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dishwasher"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3kk: Control Info: DishwasherFieldValueValidator"
    ''' <summary>
    ''' Dishwasher's field-value validator.
    ''' </summary>
    Public ReadOnly Property DishwasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kl: Control Info: DishwasherRecordControlCustomValidator"
    ''' <summary>
    ''' Dishwasher's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property DishwasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3km: Control Info: DishwasherCustomValidator"
    ''' <summary>
    ''' Dishwasher's custom validator.
    ''' </summary>
    Public ReadOnly Property DishwasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kn: Control Info: Disposal"
    ''' <summary>
    ''' Disposal is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Disposal() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Disposal"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3ko: Control Info: DisposalFieldValueValidator"
    ''' <summary>
    ''' Disposal's field-value validator.
    ''' </summary>
    Public ReadOnly Property DisposalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kp: Control Info: DisposalRecordControlCustomValidator"
    ''' <summary>
    ''' Disposal's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property DisposalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kq: Control Info: DisposalCustomValidator"
    ''' <summary>
    ''' Disposal's custom validator.
    ''' </summary>
    Public ReadOnly Property DisposalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kr: Control Info: Dryer"
    ''' <summary>
    ''' Dryer is a check box, separate from Washer and WasherSoftener further down.
    ''' </summary>
    Public ReadOnly Property Dryer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dryer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3ks: Control Info: DryerFieldValueValidator"
    ''' <summary>
    ''' Dryer's field-value validator.
    ''' </summary>
    Public ReadOnly Property DryerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kt: Control Info: DryerRecordControlCustomValidator"
    ''' <summary>
    ''' Dryer's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property DryerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ku: Control Info: DryerCustomValidator"
    ''' <summary>
    ''' Dryer's custom validator.
    ''' </summary>
    Public ReadOnly Property DryerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kv: Control Info: Fireplace"
    ''' <summary>
    ''' Fireplace is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Fireplace() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fireplace"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3kw: Control Info: FireplaceFieldValueValidator"
    ''' <summary>
    ''' Fireplace's field-value validator.
    ''' </summary>
    Public ReadOnly Property FireplaceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3kx: Control Info: FireplaceRecordControlCustomValidator"
    ''' <summary>
    ''' Fireplace's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property FireplaceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ky: Control Info: FireplaceCustomValidator"
    ''' <summary>
    ''' Fireplace's custom validator.
    ''' </summary>
    Public ReadOnly Property FireplaceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3kz: Control Info: Freezer"
    ''' <summary>
    ''' Freezer is a check box, separate from Refrigerator further down.
    ''' </summary>
    Public ReadOnly Property Freezer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Freezer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3la: Control Info: FreezerFieldValueValidator"
    ''' <summary>
    ''' Freezer's field-value validator.
    ''' </summary>
    Public ReadOnly Property FreezerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lb: Control Info: FreezerRecordControlCustomValidator"
    ''' <summary>
    ''' Freezer's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property FreezerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lc: Control Info: FreezerCustomValidator"
    ''' <summary>
    ''' Freezer's custom validator.
    ''' </summary>
    Public ReadOnly Property FreezerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ld: Control Info: Intercom"
    ''' <summary>
    ''' Intercom is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Intercom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Intercom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3le: Control Info: IntercomFieldValueValidator"
    ''' <summary>
    ''' Intercom's field-value validator.
    ''' </summary>
    Public ReadOnly Property IntercomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lf: Control Info: IntercomRecordControlCustomValidator"
    ''' <summary>
    ''' Intercom's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property IntercomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lg: Control Info: IntercomCustomValidator"
    ''' <summary>
    ''' Intercom's custom validator.
    ''' </summary>
    Public ReadOnly Property IntercomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lh: Control Info: Microwave"
    ''' <summary>
    ''' Microwave is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Microwave() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Microwave"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3li: Control Info: MicrowaveFieldValueValidator"
    ''' <summary>
    ''' Microwave's field-value validator.
    ''' </summary>
    Public ReadOnly Property MicrowaveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lj: Control Info: MicrowaveRecordControlCustomValidator"
    ''' <summary>
    ''' Microwave's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property MicrowaveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lk: Control Info: MicrowaveCustomValidator"
    ''' <summary>
    ''' Microwave's custom validator.
    ''' </summary>
    Public ReadOnly Property MicrowaveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ll: Control Info: OvenRange"
    ''' <summary>
    ''' OvenRange is a single check box under one ID, not two separate controls.
    ''' </summary>
    Public ReadOnly Property OvenRange() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRange"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3lm: Control Info: OvenRangeFieldValueValidator"
    ''' <summary>
    ''' OvenRange's field-value validator.
    ''' </summary>
    Public ReadOnly Property OvenRangeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ln: Control Info: OvenRangeRecordControlCustomValidator"
    ''' <summary>
    ''' OvenRange's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property OvenRangeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lo: Control Info: OvenRangeCustomValidator"
    ''' <summary>
    ''' OvenRange's custom validator.
    ''' </summary>
    Public ReadOnly Property OvenRangeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lp: Control Info: Refrigerator"
    ''' <summary>
    ''' Refrigerator is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property Refrigerator() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Refrigerator"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3lq: Control Info: RefrigeratorFieldValueValidator"
    ''' <summary>
    ''' Refrigerator's field-value validator.
    ''' </summary>
    Public ReadOnly Property RefrigeratorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lr: Control Info: RefrigeratorRecordControlCustomValidator"
    ''' <summary>
    ''' Refrigerator's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property RefrigeratorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ls: Control Info: RefrigeratorCustomValidator"
    ''' <summary>
    ''' Refrigerator's custom validator.
    ''' </summary>
    Public ReadOnly Property RefrigeratorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lt: Control Info: StorageRoom"
    ''' <summary>
    ''' StorageRoom is a check box with three validator accessors.
    ''' </summary>
    Public ReadOnly Property StorageRoom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3lu: Control Info: StorageRoomFieldValueValidator"
    ''' <summary>
    ''' StorageRoom's field-value validator.
    ''' </summary>
    Public ReadOnly Property StorageRoomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lv: Control Info: StorageRoomRecordControlCustomValidator"
    ''' <summary>
    ''' StorageRoom's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property StorageRoomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lw: Control Info: StorageRoomCustomValidator"
    ''' <summary>
    ''' StorageRoom's custom validator.
    ''' </summary>
    Public ReadOnly Property StorageRoomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3lx: Control Info: TVCableDish"
    ''' <summary>
    ''' TVCableDish is one check box under a single ID.
    ''' </summary>
    Public ReadOnly Property TVCableDish() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDish"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3ly: Control Info: TVCableDishFieldValueValidator"
    ''' <summary>
    ''' TVCableDish's field-value validator.
    ''' </summary>
    Public ReadOnly Property TVCableDishFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3lz: Control Info: TVCableDishRecordControlCustomValidator"
    ''' <summary>
    ''' TVCableDish's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property TVCableDishRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3ma: Control Info: TVCableDishCustomValidator"
    ''' <summary>
    ''' TVCableDish's custom validator.
    ''' </summary>
    Public ReadOnly Property TVCableDishCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3mb: Control Info: Washer"
    ''' <summary>
    ''' Washer is its own check box. The search for "Washer" matches exactly, so it does not pick up
    ''' WasherSoftener.
    ''' </summary>
    Public ReadOnly Property Washer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Washer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3mc: Control Info: WasherFieldValueValidator"
    ''' <summary>
    ''' Washer's field-value validator.
    ''' </summary>
    Public ReadOnly Property WasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3md: Control Info: WasherRecordControlCustomValidator"
    ''' <summary>
    ''' Washer's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property WasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3me: Control Info: WasherCustomValidator"
    ''' <summary>
    ''' Washer's custom validator.
    ''' </summary>
    Public ReadOnly Property WasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3mf: Control Info: WasherSoftener"
    ''' <summary>
    ''' WasherSoftener is a separate check box whose ID merely starts with "Washer".
    ''' </summary>
    Public ReadOnly Property WasherSoftener() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftener"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3mg: Control Info: WasherSoftenerFieldValueValidator"
    ''' <summary>
    ''' WasherSoftener's field-value validator.
    ''' </summary>
    Public ReadOnly Property WasherSoftenerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3mh: Control Info: WasherSoftenerRecordControlCustomValidator"
    ''' <summary>
    ''' WasherSoftener's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property WasherSoftenerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3mi: Control Info: WasherSoftenerCustomValidator"
    ''' <summary>
    ''' WasherSoftener's custom validator.
    ''' </summary>
    Public ReadOnly Property WasherSoftenerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3mj: Control Info: Active"
    ''' <summary>
    ''' Active is the last field accessor in the class. It uses the check-box layout with three
    ''' validator accessors.
    ''' </summary>
    Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            ' Like the other check boxes, a change of control type in the markup makes this cast
            ' throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
#End Region

#Region "Section 3mk: Control Info: ActiveFieldValueValidator"
    ''' <summary>
    ''' Active's field-value validator.
    ''' </summary>
    Public ReadOnly Property ActiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
#End Region

#Region "Section 3ml: Control Info: ActiveRecordControlCustomValidator"
    ''' <summary>
    ''' Active's record-control custom validator.
    ''' </summary>
    Public ReadOnly Property ActiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
#End Region

#Region "Section 3mm: Control Info: ActiveCustomValidator"
    ''' <summary>
    ''' Active's custom validator, the final control accessor before the record and page accessors.
    ''' </summary>
    Public ReadOnly Property ActiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region

#Region "Section 6: Page Accessor properties"

    ''' <summary>
    ''' Returns the row's data as a PropertyRecord, or Nothing when the base class has none. The
    ''' readWrite flag is passed straight to GetRecordData, and this method does not interpret it.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord
        ' GetRecordData belongs to the base class. Everything this method knows about loading or
        ' creating the record comes from that call.
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' Returning early on Nothing means callers get Nothing rather than an exception when no
        ' record is available, so they must test the result before using it.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' If the base class returns some other IRecord type, this CType throws an
        ' InvalidCastException. This row control is therefore only usable where the data is a
        ' PropertyRecord.
        Return CType(rec, ZaldaLin.Business.PropertyRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the base Page only when the caller holds a reference typed as this class. Code
    ''' that reaches the control through a BaseApplicationRecordControl or Control reference gets
    ''' the base property instead, without the cast.
    ''' </summary>
    Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Casts the base class's page to BasePage. If the control sits on a page of another
            ' type, this throws an InvalidCastException; if the base returns Nothing, Nothing
            ' passes through unchanged.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

End Namespace

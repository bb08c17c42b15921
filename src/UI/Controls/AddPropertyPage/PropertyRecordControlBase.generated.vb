#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZaldaLin.Business
Imports BaseClasses.Data
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI
Imports BaseClasses.Utils
Imports System.Web.UI.HtmlControls


#End Region

  
Namespace UI.Controls.AddPropertyPage

#Region "Section 1: Class Declaration and Control References"
  
''' <summary>
''' Designer attributes for the ASP.NET toolbox and design surface. PersistChildren(true) keeps the
''' nested markup as child controls, which is what lets FindControlRecursively reach the fields
''' below by ID. The ToolboxData tag name must stay equal to the class name, or controls dropped
''' from the toolbox will not resolve.
''' </summary>
<PersistChildrenAttribute(true), ToolboxData("<{0}:PropertyRecordControl runat=server></{0}:PropertyRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyRecordControl

    Inherits ZaldaLin.UI.BaseApplicationRecordControl

    #Region "Constructor. Event Hook-ups, etc."

    ''' <summary>
    ''' Runs once per instance, before any page lifecycle event reaches this control, so handlers
    ''' wired here are in place for the first postback event.
    ''' </summary>
    Public Sub New()
      ' VB allows an explicit MyBase.New only as the first statement of a constructor, so nothing
      ' in this class can run before the base record control is built. The parameterless base
      ' constructor is the one used here.
      MyBase.New()
      ' Called after MyBase.New, so anything it wires can rely on the base record control being
      ' fully constructed.
      AddSpecialEventHookUps
    End Sub
    
    ''' <summary>
    ''' Public hook that the constructor calls. Anything added here runs on every instance. Because
    ''' it is Public, a second call from outside would attach any handlers again.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    #End Region

    #Region "Protected properties."

        ''' <summary>
        ''' Each accessor below looks up a child control by a string ID every time it is read;
        ''' nothing is cached. The string must match the ID in the page markup exactly, so renaming
        ''' a property does not rename the control and renaming a markup ID breaks only the matching
        ''' accessor, at run time. Reading these in a loop repeats the tree walk, so keep the result
        ''' in a local when it is used more than once.
        ''' </summary>
        Public ReadOnly Property PropertyDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Under Option Strict On, CType passes Nothing through unchanged but raises
                ' InvalidCastException when the control found by this ID has a different type.
                ' Changing a control's type in markup therefore needs the declared return type
                ' here changed with it.
                return CType(Me.FindControlRecursively("PropertyDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
    
        ''' <summary>
        ''' Literal, not Label: it renders its text with no wrapping element, so styling has to come
        ''' from the surrounding markup.
        ''' </summary>
        Public ReadOnly Property PropertyDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The lookup key is the literal "PropertyDialogTitle". It matches the property
                ' name only by choice. A Literal found under that ID comes back typed, and Nothing
                ' passes straight through.
                return CType(Me.FindControlRecursively("PropertyDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Caption for the Description field. Every field from here on follows the same layout: a
        ''' caption Literal, the input control, then its validators, each looked up by the field ID
        ''' plus a suffix.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption IDs are the field ID plus "Label", so "Description" & "Label" gives the
                ' key below. A caption placed in markup as another control type makes this cast
                ' throw.
                return CType(Me.FindControlRecursively("DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Input for the Description field. Text boxes in this class come with five validators:
        ''' required, max length, field value, record-level custom and plain custom.
        ''' </summary>
        Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The text box and each of its validators are separate lookups. A caller that
                ' needs the box and its required validator together pays for two searches by ID.
                return CType(Me.FindControlRecursively("Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Returned whether or not it is enabled in markup; callers that switch a field between
        ''' required and optional go through this accessor.
        ''' </summary>
        Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is the field ID plus "RequiredFieldValidator": "Description" &
                ' "RequiredFieldValidator" yields the exact string below. A typo in either place
                ' surfaces only at run time, as Nothing or as a cast error.
                return CType(Me.FindControlRecursively("DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Checks text length on the server side. The limit itself lives in markup or in the base
        ''' class, not here.
        ''' </summary>
        Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The limit is neither read nor set in this class. Changing the allowed size
                ' therefore means changing it where the validator is configured, not here.
                return CType(Me.FindControlRecursively("DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-level check whose rules are not set in this class. It is looked up under its own
        ''' ID, so it can be absent from markup without affecting the other validators.
        ''' </summary>
        Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' A control under this ID that does not derive from FieldValueValidator fails the
                ' cast, even if it would validate the same input.
                return CType(Me.FindControlRecursively("DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator, distinct from the plain CustomValidator below. Both are
        ''' looked up independently, and either may be Nothing if the markup omits it.
        ''' </summary>
        Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' With two custom validators per field, a rule can sit on either this record-level
                ' one or the plain one below. The accessor does not show which one carries a rule.
                return CType(Me.FindControlRecursively("DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator slot for hand-written rules on this field. Its validation handler
        ''' is not wired in this class.
        ''' </summary>
        Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DescriptionCustomValidator". If the markup drops this validator the
                ' property returns Nothing, so code that hooks its events has to test for Nothing
                ' first.
                return CType(Me.FindControlRecursively("DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Same six-part layout as Description: a caption, then a text box with five validators.
        ''' </summary>
        Public ReadOnly Property LongDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "LongDescriptionLabel". This caption is independent of the
                ' Description caption, so renaming one in markup leaves the other accessor
                ' working.
                return CType(Me.FindControlRecursively("LongDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second text field for the description; its validators use the "LongDescription" prefix,
        ''' so the two sets never collide in lookup.
        ''' </summary>
        Public ReadOnly Property LongDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The control comes back typed as FieldValueTextBox. Its value is the box's text,
                ' which this class does not parse or trim.
                return CType(Me.FindControlRecursively("LongDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Each LongDescription validator accessor below differs from its Description twin only in
        ''' the prefix of its lookup string.
        ''' </summary>
        Public ReadOnly Property LongDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' "LongDescription" & "RequiredFieldValidator" gives the key below. A caller
                ' switching the field between required and optional gets this control, or Nothing
                ' when the markup has none.
                return CType(Me.FindControlRecursively("LongDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate length check for the long text. Its limit is configured outside this
        ''' class and need not match the short Description's.
        ''' </summary>
        Public ReadOnly Property LongDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The cast target is TextBoxMaxLengthValidator. Any other control type under this
                ' ID raises InvalidCastException rather than returning Nothing.
                return CType(Me.FindControlRecursively("LongDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for LongDescription. It is looked up apart from the length and
        ''' required checks, so each one can be present or absent on its own.
        ''' </summary>
        Public ReadOnly Property LongDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "LongDescriptionFieldValueValidator". If the markup has no control
                ' with this ID, the accessor returns Nothing and does not throw.
                return CType(Me.FindControlRecursively("LongDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for the long description, with the same lookup pattern as
        ''' Description's.
        ''' </summary>
        Public ReadOnly Property LongDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Each read repeats the lookup. Code that wires handlers or changes settings
                ' through this property can keep the result in a local and reuse it.
                return CType(Me.FindControlRecursively("LongDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator slot for LongDescription, independent of the record-level one
        ''' above.
        ''' </summary>
        Public ReadOnly Property LongDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "LongDescriptionCustomValidator". Nothing is cached, so the result
                ' reflects the control tree at the moment of the call.
                return CType(Me.FindControlRecursively("LongDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption ID is "DateLabel", but the input and its validators use the prefix "Date1".
        ''' A search for the field by "Date" alone will not find them.
        ''' </summary>
        Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "DateLabel". It is the only lookup for this field without the "1" in
                ' it.
                return CType(Me.FindControlRecursively("DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Date input held as a text box; no parsing into a date happens in this class.
        ''' </summary>
        Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Date1", the exact input ID. Whatever text was typed reaches the
                ' caller unconverted, in any format the user entered it.
                return CType(Me.FindControlRecursively("Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Validators for this field all start with "Date1", matching the input ID rather than the
        ''' caption ID.
        ''' </summary>
        Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' "Date1" & "RequiredFieldValidator" gives this key. The key must carry the "1" so
                ' that it matches the input ID.
                return CType(Me.FindControlRecursively("Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check on the date text. It counts characters, so an eight-character entry counts
        ''' eight whatever date it spells.
        ''' </summary>
        Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "Date1TextBoxMaxLengthValidator". The cast throws if markup places
                ' another control type under this ID.
                return CType(Me.FindControlRecursively("Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Date1. Any rule on date format has to live in it or in the custom
        ''' validators, because the input is a plain text box.
        ''' </summary>
        Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "Date1FieldValueValidator". If it is missing from markup, the result
                ' is Nothing.
                return CType(Me.FindControlRecursively("Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Date1, found by the same "Date1" prefix.
        ''' </summary>
        Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "Date1RecordControlCustomValidator". A fresh lookup runs on every
                ' read.
                return CType(Me.FindControlRecursively("Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Date1. No handler for it is attached in this class.
        ''' </summary>
        Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "Date1CustomValidator". It returns Nothing when absent and throws
                ' when the type differs.
                return CType(Me.FindControlRecursively("Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Extra hyperlink paired with Date1, looked up the same way. Its type name is unqualified
        ''' and resolves through the imported namespaces; a name clash in those imports would change
        ''' which type this casts to.
        ''' </summary>
        Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
            Get
                ' The key "Date1FvDsHyperLink" uses the same field-ID prefix as the validators.
                ' The result is Nothing when the markup omits the link.
                return CType(Me.FindControlRecursively("Date1FvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the PropertyTypeId drop-down.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "PropertyTypeIdLabel". Caption and drop-down are looked up
                ' separately, so either one can be missing without affecting the other.
                return CType(Me.FindControlRecursively("PropertyTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Drop-down rather than text box, so this field has no max-length validator; the lookups
        ''' below skip that suffix.
        ''' </summary>
        Public ReadOnly Property PropertyTypeId() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The control comes back as FieldValueDropDown. A caller reads a selected list
                ' item from it, not free text.
                return CType(Me.FindControlRecursively("PropertyTypeId"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check on a drop-down; what counts as "not chosen" is decided by the validator
        ''' and the list contents in markup.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "PropertyTypeIdRequiredFieldValidator". The accessor returns the
                ' validator whether or not its check is switched on.
                return CType(Me.FindControlRecursively("PropertyTypeIdRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Same field-value, record-level custom and plain custom validators as the text fields.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "PropertyTypeIdFieldValueValidator". No max-length accessor exists
                ' for this field, so none comes between the required check and this one.
                return CType(Me.FindControlRecursively("PropertyTypeIdFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for the drop-down. None of its rules are set in this
        ''' class.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "PropertyTypeIdRecordControlCustomValidator". A mismatched control
                ' type here raises InvalidCastException.
                return CType(Me.FindControlRecursively("PropertyTypeIdRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for PropertyTypeId, separate from the record-level one.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "PropertyTypeIdCustomValidator". Nothing is returned when the markup
                ' lacks it.
                return CType(Me.FindControlRecursively("PropertyTypeIdCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Hyperlink paired with the PropertyTypeId drop-down, looked up by the field ID plus
        ''' "FvLlsHyperLink". It casts to an unqualified type resolved through the imports.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' A control under this ID that is not an FvLlsHyperLink makes the cast throw.
                ' Nothing passes through when no control has the ID.
                return CType(Me.FindControlRecursively("PropertyTypeIdFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Second drop-down field; same validator set as PropertyTypeId, with no max-length check.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "GarageTypeIdLabel", the caption for the second drop-down.
                return CType(Me.FindControlRecursively("GarageTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Drop-down input; the cast fails with InvalidCastException if markup turns it into a text
        ''' box.
        ''' </summary>
        Public ReadOnly Property GarageTypeId() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The key is "GarageTypeId". The drop-down is found anew on each read, so the item
                ' list a caller sees is the one in the tree at that moment.
                return CType(Me.FindControlRecursively("GarageTypeId"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for the garage-type drop-down. Whether an empty choice can be submitted
        ''' depends on its settings outside this class.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "GarageTypeIdRequiredFieldValidator", built as the field ID plus the
                ' suffix.
                return CType(Me.FindControlRecursively("GarageTypeIdRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for GarageTypeId. It is the second validator in the drop-down pattern,
        ''' since there is no length check.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "GarageTypeIdFieldValueValidator". If absent, the result is Nothing.
                return CType(Me.FindControlRecursively("GarageTypeIdFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for GarageTypeId.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "GarageTypeIdRecordControlCustomValidator". The cast throws on any
                ' other control type.
                return CType(Me.FindControlRecursively("GarageTypeIdRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for GarageTypeId. It closes the drop-down's four-validator set.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "GarageTypeIdCustomValidator". No handler is wired to it here.
                return CType(Me.FindControlRecursively("GarageTypeIdCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Hyperlink paired with GarageTypeId, same pattern as the one for PropertyTypeId.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' The key is "GarageTypeIdFvLlsHyperLink". The result is Nothing when the link is
                ' not in the markup.
                return CType(Me.FindControlRecursively("GarageTypeIdFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Property address group begins here: AddressLine1, AddressLine2, City, State, Zip.
        ''' </summary>
        Public ReadOnly Property AddressLine1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AddressLine1Label". Property address captions carry no prefix,
                ' unlike the Seller and Agent ones.
                return CType(Me.FindControlRecursively("AddressLine1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Text input with the full five-validator set.
        ''' </summary>
        Public ReadOnly Property AddressLine1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AddressLine1". Because the property address has no prefix, this ID
                ' differs from "SellerAddress1" and "AgentAddress1" by more than a suffix.
                return CType(Me.FindControlRecursively("AddressLine1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for the first address line. Callers can switch it on or off through this
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property AddressLine1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AddressLine1RequiredFieldValidator". A wrong spelling returns
                ' Nothing and raises no error.
                return CType(Me.FindControlRecursively("AddressLine1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AddressLine1, counted in characters of the entered text.
        ''' </summary>
        Public ReadOnly Property AddressLine1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AddressLine1TextBoxMaxLengthValidator". The cast throws if markup
                ' puts a different type here.
                return CType(Me.FindControlRecursively("AddressLine1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AddressLine1, looked up on its own.
        ''' </summary>
        Public ReadOnly Property AddressLine1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AddressLine1FieldValueValidator". Nothing is returned when it is
                ' missing.
                return CType(Me.FindControlRecursively("AddressLine1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AddressLine1.
        ''' </summary>
        Public ReadOnly Property AddressLine1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AddressLine1RecordControlCustomValidator". The lookup repeats on
                ' every read.
                return CType(Me.FindControlRecursively("AddressLine1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AddressLine1.
        ''' </summary>
        Public ReadOnly Property AddressLine1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AddressLine1CustomValidator". The last of the five lookups for this
                ' field.
                return CType(Me.FindControlRecursively("AddressLine1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the second address line. Its accessor pair follows the same label-then-input
        ''' order as every text field.
        ''' </summary>
        Public ReadOnly Property AddressLine2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AddressLine2Label". It returns Nothing if the markup has no caption
                ' for this line.
                return CType(Me.FindControlRecursively("AddressLine2Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second address line, with the same validator set as the first line, including a required
        ''' validator. Whether it is enforced depends on its settings in markup.
        ''' </summary>
        Public ReadOnly Property AddressLine2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AddressLine2". The result is the raw text box, so empty text is
                ' passed on as-is.
                return CType(Me.FindControlRecursively("AddressLine2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required validator for AddressLine2. It is looked up the same way as the first line's,
        ''' so code cannot tell from the accessor whether it is enforced.
        ''' </summary>
        Public ReadOnly Property AddressLine2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AddressLine2RequiredFieldValidator".
                return CType(Me.FindControlRecursively("AddressLine2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for the second address line. Its limit is set apart from AddressLine1's.
        ''' </summary>
        Public ReadOnly Property AddressLine2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AddressLine2TextBoxMaxLengthValidator". A different control type
                ' here raises InvalidCastException.
                return CType(Me.FindControlRecursively("AddressLine2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AddressLine2.
        ''' </summary>
        Public ReadOnly Property AddressLine2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AddressLine2FieldValueValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AddressLine2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AddressLine2.
        ''' </summary>
        Public ReadOnly Property AddressLine2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AddressLine2RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AddressLine2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AddressLine2.
        ''' </summary>
        Public ReadOnly Property AddressLine2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AddressLine2CustomValidator". Every call walks the tree again.
                return CType(Me.FindControlRecursively("AddressLine2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the property's City field.
        ''' </summary>
        Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "CityLabel". It shares no prefix with "SellerCityLabel" or
                ' "AgentCityLabel", so the three captions are found independently.
                return CType(Me.FindControlRecursively("CityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' City text box with the standard five validators.
        ''' </summary>
        Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "City". The lookup matches the exact ID, so "SellerCity" and
                ' "AgentCity" are not returned for it.
                return CType(Me.FindControlRecursively("City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for City.
        ''' </summary>
        Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "CityRequiredFieldValidator", which is "City" &
                ' "RequiredFieldValidator".
                return CType(Me.FindControlRecursively("CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for City, in characters.
        ''' </summary>
        Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "CityTextBoxMaxLengthValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for City.
        ''' </summary>
        Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CityFieldValueValidator". Nothing when missing from markup.
                return CType(Me.FindControlRecursively("CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for City.
        ''' </summary>
        Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CityRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for City.
        ''' </summary>
        Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CityCustomValidator". The result is not cached between calls.
                return CType(Me.FindControlRecursively("CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the property's State drop-down.
        ''' </summary>
        Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "StateLabel". The caption is a Literal here as for every field, even
                ' though the input is a drop-down.
                return CType(Me.FindControlRecursively("StateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' The property's State is a drop-down, while SellerState and AgentState further down are
        ''' text boxes. Code shared between these fields cannot assume one control type.
        ''' </summary>
        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The key is "State". If markup turned this into a text box like SellerState, the
                ' cast to FieldValueDropDown would throw.
                return CType(Me.FindControlRecursively("State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
    
        ''' <summary>
        ''' Drop-down field, so again no max-length validator follows.
        ''' </summary>
        Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "StateRequiredFieldValidator". The accessor returns the control
                ' whether or not it is enabled.
                return CType(Me.FindControlRecursively("StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for State. It follows directly after the required check because no
        ''' length check exists for a drop-down.
        ''' </summary>
        Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "StateFieldValueValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for State.
        ''' </summary>
        Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "StateRecordControlCustomValidator". The cast fails on any other
                ' type.
                return CType(Me.FindControlRecursively("StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for State. Unlike the other two drop-downs, State has no paired
        ''' hyperlink accessor after its validators.
        ''' </summary>
        Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "StateCustomValidator".
                return CType(Me.FindControlRecursively("StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the property's Zip field.
        ''' </summary>
        Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "ZipLabel".
                return CType(Me.FindControlRecursively("ZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Zip is a text box; no numeric or format check is done in this class.
        ''' </summary>
        Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Zip". Leading zeros or letters in the text reach the caller
                ' unchanged, since no conversion happens here.
                return CType(Me.FindControlRecursively("Zip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Zip.
        ''' </summary>
        Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "ZipRequiredFieldValidator". It returns Nothing if markup has none.
                return CType(Me.FindControlRecursively("ZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Zip, counted in characters. For example, "12345-6789" counts ten
        ''' characters, hyphen included.
        ''' </summary>
        Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "ZipTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("ZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Zip. Any rule on format would sit here or in a custom validator.
        ''' </summary>
        Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "ZipFieldValueValidator".
                return CType(Me.FindControlRecursively("ZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Zip.
        ''' </summary>
        Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "ZipRecordControlCustomValidator". The lookup repeats each read.
                return CType(Me.FindControlRecursively("ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Zip. It is the last accessor of the property address group.
        ''' </summary>
        Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "ZipCustomValidator". A type mismatch throws InvalidCastException.
                return CType(Me.FindControlRecursively("ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Seller contact group begins here. Every seller field is a text box with the full
        ''' five-validator set.
        ''' </summary>
        Public ReadOnly Property SellerIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerIDLabel". The "ID" is upper-case in every seller and agent
                ' key, so "SellerIdLabel" would not match an exact ID.
                return CType(Me.FindControlRecursively("SellerIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller identifier entered as free text; nothing here checks it against other records.
        ''' </summary>
        Public ReadOnly Property SellerID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerID". The value is whatever text was typed; it is not turned
                ' into a number or a reference here.
                return CType(Me.FindControlRecursively("SellerID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerID.
        ''' </summary>
        Public ReadOnly Property SellerIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerIDRequiredFieldValidator", with the upper-case "ID" kept.
                return CType(Me.FindControlRecursively("SellerIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerID, in characters.
        ''' </summary>
        Public ReadOnly Property SellerIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerIDTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerID.
        ''' </summary>
        Public ReadOnly Property SellerIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerIDFieldValueValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("SellerIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerID.
        ''' </summary>
        Public ReadOnly Property SellerIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerIDRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerID.
        ''' </summary>
        Public ReadOnly Property SellerIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerIDCustomValidator". The cast throws on any other control type.
                return CType(Me.FindControlRecursively("SellerIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's title.
        ''' </summary>
        Public ReadOnly Property SellerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerTitleLabel".
                return CType(Me.FindControlRecursively("SellerTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller title text box.
        ''' </summary>
        Public ReadOnly Property SellerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerTitle". It is looked up afresh on every read.
                return CType(Me.FindControlRecursively("SellerTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerTitle.
        ''' </summary>
        Public ReadOnly Property SellerTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerTitleRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerTitle.
        ''' </summary>
        Public ReadOnly Property SellerTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerTitleTextBoxMaxLengthValidator". Nothing when absent, an
                ' exception when the type differs.
                return CType(Me.FindControlRecursively("SellerTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerTitle.
        ''' </summary>
        Public ReadOnly Property SellerTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerTitleFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerTitle.
        ''' </summary>
        Public ReadOnly Property SellerTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerTitleRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerTitle.
        ''' </summary>
        Public ReadOnly Property SellerTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerTitleCustomValidator".
                return CType(Me.FindControlRecursively("SellerTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the first seller address line. Seller address keys end in "Address1", while
        ''' the property uses "AddressLine1".
        ''' </summary>
        Public ReadOnly Property SellerAddress1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerAddress1Label".
                return CType(Me.FindControlRecursively("SellerAddress1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' First seller address line; its IDs carry the "Seller" prefix so they do not clash with
        ''' the property address fields above.
        ''' </summary>
        Public ReadOnly Property SellerAddress1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerAddress1". Dropping the "Seller" prefix would not yield
                ' "AddressLine1", so the two groups cannot be swapped by editing a prefix alone.
                return CType(Me.FindControlRecursively("SellerAddress1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerAddress1.
        ''' </summary>
        Public ReadOnly Property SellerAddress1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerAddress1RequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerAddress1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerAddress1.
        ''' </summary>
        Public ReadOnly Property SellerAddress1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerAddress1TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerAddress1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerAddress1.
        ''' </summary>
        Public ReadOnly Property SellerAddress1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerAddress1FieldValueValidator". Nothing when absent from markup.
                return CType(Me.FindControlRecursively("SellerAddress1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerAddress1.
        ''' </summary>
        Public ReadOnly Property SellerAddress1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerAddress1RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerAddress1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerAddress1.
        ''' </summary>
        Public ReadOnly Property SellerAddress1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerAddress1CustomValidator".
                return CType(Me.FindControlRecursively("SellerAddress1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the second seller address line.
        ''' </summary>
        Public ReadOnly Property SellerAddress2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerAddress2Label".
                return CType(Me.FindControlRecursively("SellerAddress2Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second seller address line.
        ''' </summary>
        Public ReadOnly Property SellerAddress2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerAddress2". It comes back as a text box, so empty input is
                ' simply empty text.
                return CType(Me.FindControlRecursively("SellerAddress2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerAddress2. Its enforcement is configured outside this class.
        ''' </summary>
        Public ReadOnly Property SellerAddress2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerAddress2RequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerAddress2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerAddress2.
        ''' </summary>
        Public ReadOnly Property SellerAddress2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerAddress2TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerAddress2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerAddress2.
        ''' </summary>
        Public ReadOnly Property SellerAddress2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerAddress2FieldValueValidator".
                return CType(Me.FindControlRecursively("SellerAddress2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerAddress2.
        ''' </summary>
        Public ReadOnly Property SellerAddress2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerAddress2RecordControlCustomValidator". The cast throws on a
                ' type mismatch.
                return CType(Me.FindControlRecursively("SellerAddress2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerAddress2.
        ''' </summary>
        Public ReadOnly Property SellerAddress2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerAddress2CustomValidator".
                return CType(Me.FindControlRecursively("SellerAddress2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's city.
        ''' </summary>
        Public ReadOnly Property SellerCityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerCityLabel".
                return CType(Me.FindControlRecursively("SellerCityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller city.
        ''' </summary>
        Public ReadOnly Property SellerCity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerCity". The exact ID keeps it apart from "City" and
                ' "AgentCity".
                return CType(Me.FindControlRecursively("SellerCity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerCity.
        ''' </summary>
        Public ReadOnly Property SellerCityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerCityRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerCityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerCity.
        ''' </summary>
        Public ReadOnly Property SellerCityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerCityTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerCityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerCity.
        ''' </summary>
        Public ReadOnly Property SellerCityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerCityFieldValueValidator". Nothing when missing.
                return CType(Me.FindControlRecursively("SellerCityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerCity.
        ''' </summary>
        Public ReadOnly Property SellerCityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerCityRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerCityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerCity.
        ''' </summary>
        Public ReadOnly Property SellerCityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerCityCustomValidator".
                return CType(Me.FindControlRecursively("SellerCityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's state.
        ''' </summary>
        Public ReadOnly Property SellerStateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerStateLabel".
                return CType(Me.FindControlRecursively("SellerStateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Text box, unlike the property's State drop-down, so this field does get a max-length
        ''' validator.
        ''' </summary>
        Public ReadOnly Property SellerState() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerState". It is cast to FieldValueTextBox, so a drop-down placed
                ' under this ID would throw here.
                return CType(Me.FindControlRecursively("SellerState"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerState.
        ''' </summary>
        Public ReadOnly Property SellerStateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerStateRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerStateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This max-length accessor exists because SellerState is a text box. The property's State
        ''' drop-down has none.
        ''' </summary>
        Public ReadOnly Property SellerStateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerStateTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerStateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerState.
        ''' </summary>
        Public ReadOnly Property SellerStateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerStateFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerStateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerState.
        ''' </summary>
        Public ReadOnly Property SellerStateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerStateRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerStateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerState.
        ''' </summary>
        Public ReadOnly Property SellerStateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerStateCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("SellerStateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's zip.
        ''' </summary>
        Public ReadOnly Property SellerZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerZipLabel".
                return CType(Me.FindControlRecursively("SellerZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller zip, free text.
        ''' </summary>
        Public ReadOnly Property SellerZip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerZip". The text is returned unparsed, like the property's Zip.
                return CType(Me.FindControlRecursively("SellerZip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerZip.
        ''' </summary>
        Public ReadOnly Property SellerZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerZipRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerZip, in characters rather than digits. Spaces and hyphens count
        ''' too.
        ''' </summary>
        Public ReadOnly Property SellerZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerZipTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerZip.
        ''' </summary>
        Public ReadOnly Property SellerZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerZipFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerZip.
        ''' </summary>
        Public ReadOnly Property SellerZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerZipRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerZip.
        ''' </summary>
        Public ReadOnly Property SellerZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerZipCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("SellerZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's country.
        ''' </summary>
        Public ReadOnly Property SellerCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerCountryLabel".
                return CType(Me.FindControlRecursively("SellerCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller country. The property address has no matching country field in this class.
        ''' </summary>
        Public ReadOnly Property SellerCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerCountry". It is free text, not a list choice.
                return CType(Me.FindControlRecursively("SellerCountry"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerCountry.
        ''' </summary>
        Public ReadOnly Property SellerCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerCountryRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerCountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerCountry.
        ''' </summary>
        Public ReadOnly Property SellerCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerCountryTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerCountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerCountry.
        ''' </summary>
        Public ReadOnly Property SellerCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerCountryFieldValueValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("SellerCountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerCountry.
        ''' </summary>
        Public ReadOnly Property SellerCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerCountryRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerCountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerCountry.
        ''' </summary>
        Public ReadOnly Property SellerCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerCountryCustomValidator".
                return CType(Me.FindControlRecursively("SellerCountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's first telephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerTelephoneLabel". It differs from "SellerTelephone2Label" only
                ' by the digit, and the match is exact.
                return CType(Me.FindControlRecursively("SellerTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Primary seller telephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerTelephone". The number stays text, so separators typed by the
                ' user are kept.
                return CType(Me.FindControlRecursively("SellerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerTelephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerTelephoneRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerTelephone, counted in characters including any separators.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerTelephoneTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerTelephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerTelephoneFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerTelephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerTelephoneRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerTelephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerTelephoneCustomValidator".
                return CType(Me.FindControlRecursively("SellerTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's second telephone.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerTelephone2Label". The digit sits before "Label", not after it.
                return CType(Me.FindControlRecursively("SellerTelephone2Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second seller telephone, with its own independent validator set.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerTelephone2". It is found by exact ID, so it is never confused
                ' with "SellerTelephone".
                return CType(Me.FindControlRecursively("SellerTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerTelephone2, separate from the first telephone's.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerTelephone2RequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerTelephone2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerTelephone2.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerTelephone2TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerTelephone2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerTelephone2.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerTelephone2FieldValueValidator".
                return CType(Me.FindControlRecursively("SellerTelephone2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerTelephone2.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerTelephone2RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerTelephone2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerTelephone2.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerTelephone2CustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("SellerTelephone2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's fax.
        ''' </summary>
        Public ReadOnly Property SellerFaxLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerFaxLabel".
                return CType(Me.FindControlRecursively("SellerFaxLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller fax number.
        ''' </summary>
        Public ReadOnly Property SellerFax() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerFax".
                return CType(Me.FindControlRecursively("SellerFax"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerFax.
        ''' </summary>
        Public ReadOnly Property SellerFaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerFaxRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerFaxRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerFax.
        ''' </summary>
        Public ReadOnly Property SellerFaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerFaxTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerFaxTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerFax.
        ''' </summary>
        Public ReadOnly Property SellerFaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerFaxFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerFaxFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerFax.
        ''' </summary>
        Public ReadOnly Property SellerFaxRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerFaxRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerFaxRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerFax.
        ''' </summary>
        Public ReadOnly Property SellerFaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerFaxCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("SellerFaxCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's email.
        ''' </summary>
        Public ReadOnly Property SellerEmailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerEmailLabel".
                return CType(Me.FindControlRecursively("SellerEmailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller email; any format rule belongs to the field-value or custom validators, not to
        ''' this accessor.
        ''' </summary>
        Public ReadOnly Property SellerEmail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerEmail". The text comes back exactly as entered, spaces
                ' included.
                return CType(Me.FindControlRecursively("SellerEmail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerEmail.
        ''' </summary>
        Public ReadOnly Property SellerEmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerEmailRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerEmailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerEmail, which limits characters only and not format.
        ''' </summary>
        Public ReadOnly Property SellerEmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerEmailTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerEmailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerEmail. Any format rule for this field would sit here or in a
        ''' custom validator.
        ''' </summary>
        Public ReadOnly Property SellerEmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerEmailFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerEmailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerEmail.
        ''' </summary>
        Public ReadOnly Property SellerEmailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerEmailRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerEmailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerEmail.
        ''' </summary>
        Public ReadOnly Property SellerEmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerEmailCustomValidator".
                return CType(Me.FindControlRecursively("SellerEmailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the seller's web page.
        ''' </summary>
        Public ReadOnly Property SellerWebPageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SellerWebPageLabel".
                return CType(Me.FindControlRecursively("SellerWebPageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Seller web page address, held as text.
        ''' </summary>
        Public ReadOnly Property SellerWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SellerWebPage". The text is not checked as an address here.
                return CType(Me.FindControlRecursively("SellerWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SellerWebPage.
        ''' </summary>
        Public ReadOnly Property SellerWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SellerWebPageRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SellerWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SellerWebPage.
        ''' </summary>
        Public ReadOnly Property SellerWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SellerWebPageTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SellerWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SellerWebPage.
        ''' </summary>
        Public ReadOnly Property SellerWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SellerWebPageFieldValueValidator".
                return CType(Me.FindControlRecursively("SellerWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SellerWebPage.
        ''' </summary>
        Public ReadOnly Property SellerWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SellerWebPageRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SellerWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SellerWebPage. It is the last accessor of the seller group.
        ''' </summary>
        Public ReadOnly Property SellerWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SellerWebPageCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("SellerWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Agent contact group begins here. It mirrors the seller group field for field, with the
        ''' "Agent" prefix.
        ''' </summary>
        Public ReadOnly Property AgentIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentIDLabel". Swapping "Seller" for "Agent" in any seller key gives
                ' the matching agent key.
                return CType(Me.FindControlRecursively("AgentIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent identifier as free text.
        ''' </summary>
        Public ReadOnly Property AgentID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentID". It is typed text, not linked to any record in this class.
                return CType(Me.FindControlRecursively("AgentID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentID.
        ''' </summary>
        Public ReadOnly Property AgentIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentIDRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentID.
        ''' </summary>
        Public ReadOnly Property AgentIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentIDTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentID.
        ''' </summary>
        Public ReadOnly Property AgentIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentIDFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentID.
        ''' </summary>
        Public ReadOnly Property AgentIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentIDRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentID.
        ''' </summary>
        Public ReadOnly Property AgentIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentIDCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("AgentIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's title.
        ''' </summary>
        Public ReadOnly Property AgentTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentTitleLabel".
                return CType(Me.FindControlRecursively("AgentTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent title.
        ''' </summary>
        Public ReadOnly Property AgentTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentTitle".
                return CType(Me.FindControlRecursively("AgentTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentTitleRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentTitleTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentTitleFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentTitleRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentTitleCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AgentTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the first agent address line.
        ''' </summary>
        Public ReadOnly Property AgentAddress1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentAddress1Label".
                return CType(Me.FindControlRecursively("AgentAddress1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' First agent address line.
        ''' </summary>
        Public ReadOnly Property AgentAddress1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentAddress1". It follows the seller pattern "Address1" rather than
                ' the property's "AddressLine1".
                return CType(Me.FindControlRecursively("AgentAddress1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentAddress1.
        ''' </summary>
        Public ReadOnly Property AgentAddress1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentAddress1RequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentAddress1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentAddress1.
        ''' </summary>
        Public ReadOnly Property AgentAddress1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentAddress1TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentAddress1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentAddress1.
        ''' </summary>
        Public ReadOnly Property AgentAddress1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentAddress1FieldValueValidator".
                return CType(Me.FindControlRecursively("AgentAddress1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentAddress1.
        ''' </summary>
        Public ReadOnly Property AgentAddress1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentAddress1RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentAddress1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentAddress1.
        ''' </summary>
        Public ReadOnly Property AgentAddress1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentAddress1CustomValidator".
                return CType(Me.FindControlRecursively("AgentAddress1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the second agent address line.
        ''' </summary>
        Public ReadOnly Property AgentAddress2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentAddress2Label".
                return CType(Me.FindControlRecursively("AgentAddress2Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second agent address line.
        ''' </summary>
        Public ReadOnly Property AgentAddress2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentAddress2".
                return CType(Me.FindControlRecursively("AgentAddress2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentAddress2. Whether it is enforced is set outside this class.
        ''' </summary>
        Public ReadOnly Property AgentAddress2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentAddress2RequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentAddress2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentAddress2.
        ''' </summary>
        Public ReadOnly Property AgentAddress2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentAddress2TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentAddress2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentAddress2.
        ''' </summary>
        Public ReadOnly Property AgentAddress2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentAddress2FieldValueValidator".
                return CType(Me.FindControlRecursively("AgentAddress2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentAddress2.
        ''' </summary>
        Public ReadOnly Property AgentAddress2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentAddress2RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentAddress2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentAddress2.
        ''' </summary>
        Public ReadOnly Property AgentAddress2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentAddress2CustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("AgentAddress2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's city.
        ''' </summary>
        Public ReadOnly Property AgentCityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentCityLabel".
                return CType(Me.FindControlRecursively("AgentCityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent city.
        ''' </summary>
        Public ReadOnly Property AgentCity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentCity".
                return CType(Me.FindControlRecursively("AgentCity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentCity.
        ''' </summary>
        Public ReadOnly Property AgentCityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentCityRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentCityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentCity.
        ''' </summary>
        Public ReadOnly Property AgentCityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentCityTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentCityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentCity.
        ''' </summary>
        Public ReadOnly Property AgentCityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentCityFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentCityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentCity.
        ''' </summary>
        Public ReadOnly Property AgentCityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentCityRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentCityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentCity.
        ''' </summary>
        Public ReadOnly Property AgentCityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentCityCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AgentCityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's state.
        ''' </summary>
        Public ReadOnly Property AgentStateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentStateLabel".
                return CType(Me.FindControlRecursively("AgentStateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent state is a text box, like SellerState and unlike the property's State drop-down.
        ''' </summary>
        Public ReadOnly Property AgentState() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentState". It is cast to a text box type, so shared code for
                ' State, SellerState and AgentState has to handle two control types.
                return CType(Me.FindControlRecursively("AgentState"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentState.
        ''' </summary>
        Public ReadOnly Property AgentStateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentStateRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentStateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Like SellerState, this text box has a max-length accessor that the State drop-down
        ''' lacks.
        ''' </summary>
        Public ReadOnly Property AgentStateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentStateTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentStateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentState.
        ''' </summary>
        Public ReadOnly Property AgentStateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentStateFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentStateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentState.
        ''' </summary>
        Public ReadOnly Property AgentStateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentStateRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentStateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentState.
        ''' </summary>
        Public ReadOnly Property AgentStateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentStateCustomValidator".
                return CType(Me.FindControlRecursively("AgentStateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's zip.
        ''' </summary>
        Public ReadOnly Property AgentZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentZipLabel".
                return CType(Me.FindControlRecursively("AgentZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent zip.
        ''' </summary>
        Public ReadOnly Property AgentZip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentZip". Its text is returned unparsed.
                return CType(Me.FindControlRecursively("AgentZip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentZip.
        ''' </summary>
        Public ReadOnly Property AgentZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentZipRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentZip, in characters.
        ''' </summary>
        Public ReadOnly Property AgentZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentZipTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentZip.
        ''' </summary>
        Public ReadOnly Property AgentZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentZipFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentZip.
        ''' </summary>
        Public ReadOnly Property AgentZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentZipRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentZip.
        ''' </summary>
        Public ReadOnly Property AgentZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentZipCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AgentZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's country.
        ''' </summary>
        Public ReadOnly Property AgentCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentCountryLabel".
                return CType(Me.FindControlRecursively("AgentCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent country.
        ''' </summary>
        Public ReadOnly Property AgentCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentCountry". It is free text, as for the seller.
                return CType(Me.FindControlRecursively("AgentCountry"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentCountry.
        ''' </summary>
        Public ReadOnly Property AgentCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentCountryRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentCountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentCountry.
        ''' </summary>
        Public ReadOnly Property AgentCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentCountryTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentCountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentCountry.
        ''' </summary>
        Public ReadOnly Property AgentCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentCountryFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentCountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentCountry.
        ''' </summary>
        Public ReadOnly Property AgentCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentCountryRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentCountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentCountry.
        ''' </summary>
        Public ReadOnly Property AgentCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentCountryCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("AgentCountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's first telephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentTelephoneLabel".
                return CType(Me.FindControlRecursively("AgentTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Primary agent telephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentTelephone". It matches exactly, so "AgentTelephone2" is a
                ' different control.
                return CType(Me.FindControlRecursively("AgentTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentTelephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentTelephoneRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentTelephone, counting separators as characters.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentTelephoneTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentTelephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentTelephoneFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentTelephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentTelephoneRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentTelephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentTelephoneCustomValidator".
                return CType(Me.FindControlRecursively("AgentTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's second telephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentTelephone2Label".
                return CType(Me.FindControlRecursively("AgentTelephone2Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Second agent telephone.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentTelephone2".
                return CType(Me.FindControlRecursively("AgentTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentTelephone2, independent of the first telephone's.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentTelephone2RequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentTelephone2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentTelephone2.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentTelephone2TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentTelephone2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentTelephone2.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentTelephone2FieldValueValidator".
                return CType(Me.FindControlRecursively("AgentTelephone2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentTelephone2.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentTelephone2RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentTelephone2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentTelephone2.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentTelephone2CustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AgentTelephone2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's fax.
        ''' </summary>
        Public ReadOnly Property AgentFaxLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentFaxLabel".
                return CType(Me.FindControlRecursively("AgentFaxLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent fax.
        ''' </summary>
        Public ReadOnly Property AgentFax() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentFax".
                return CType(Me.FindControlRecursively("AgentFax"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentFax.
        ''' </summary>
        Public ReadOnly Property AgentFaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentFaxRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentFaxRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentFax.
        ''' </summary>
        Public ReadOnly Property AgentFaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentFaxTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentFaxTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentFax.
        ''' </summary>
        Public ReadOnly Property AgentFaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentFaxFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentFaxFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentFax.
        ''' </summary>
        Public ReadOnly Property AgentFaxRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentFaxRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentFaxRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentFax.
        ''' </summary>
        Public ReadOnly Property AgentFaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentFaxCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("AgentFaxCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's email.
        ''' </summary>
        Public ReadOnly Property AgentEmailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentEmailLabel".
                return CType(Me.FindControlRecursively("AgentEmailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent email.
        ''' </summary>
        Public ReadOnly Property AgentEmail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentEmail". The text reaches the caller as typed.
                return CType(Me.FindControlRecursively("AgentEmail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentEmail.
        ''' </summary>
        Public ReadOnly Property AgentEmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentEmailRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentEmailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentEmail. It checks size only, not format.
        ''' </summary>
        Public ReadOnly Property AgentEmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentEmailTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentEmailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentEmail. Any format rule would live here or in a custom
        ''' validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentEmailFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentEmailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentEmail.
        ''' </summary>
        Public ReadOnly Property AgentEmailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentEmailRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentEmailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentEmail.
        ''' </summary>
        Public ReadOnly Property AgentEmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentEmailCustomValidator".
                return CType(Me.FindControlRecursively("AgentEmailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the agent's web page.
        ''' </summary>
        Public ReadOnly Property AgentWebPageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AgentWebPageLabel".
                return CType(Me.FindControlRecursively("AgentWebPageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Agent web page.
        ''' </summary>
        Public ReadOnly Property AgentWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "AgentWebPage". It is text that is not checked as an address here.
                return CType(Me.FindControlRecursively("AgentWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for AgentWebPage.
        ''' </summary>
        Public ReadOnly Property AgentWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "AgentWebPageRequiredFieldValidator".
                return CType(Me.FindControlRecursively("AgentWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for AgentWebPage.
        ''' </summary>
        Public ReadOnly Property AgentWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "AgentWebPageTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("AgentWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for AgentWebPage.
        ''' </summary>
        Public ReadOnly Property AgentWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AgentWebPageFieldValueValidator".
                return CType(Me.FindControlRecursively("AgentWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AgentWebPage.
        ''' </summary>
        Public ReadOnly Property AgentWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AgentWebPageRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AgentWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AgentWebPage. It is the last accessor of the agent group.
        ''' </summary>
        Public ReadOnly Property AgentWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AgentWebPageCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("AgentWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Pricing group begins here: Currency, ListPrice, RepairCosts and SalesPrice are all text
        ''' boxes with the standard validators.
        ''' </summary>
        Public ReadOnly Property CurrencyLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "CurrencyLabel". It is the first key of the pricing group.
                return CType(Me.FindControlRecursively("CurrencyLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Currency is entered as text; this class does not tie it to the price fields.
        ''' </summary>
        Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Currency". Its text is not read by any price accessor, so changing
                ' it affects no other field in this class.
                return CType(Me.FindControlRecursively("Currency"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Currency.
        ''' </summary>
        Public ReadOnly Property CurrencyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "CurrencyRequiredFieldValidator".
                return CType(Me.FindControlRecursively("CurrencyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Currency, in characters.
        ''' </summary>
        Public ReadOnly Property CurrencyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "CurrencyTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("CurrencyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Currency.
        ''' </summary>
        Public ReadOnly Property CurrencyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CurrencyFieldValueValidator".
                return CType(Me.FindControlRecursively("CurrencyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Currency.
        ''' </summary>
        Public ReadOnly Property CurrencyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CurrencyRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("CurrencyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Currency.
        ''' </summary>
        Public ReadOnly Property CurrencyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CurrencyCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("CurrencyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the list price.
        ''' </summary>
        Public ReadOnly Property ListPriceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "ListPriceLabel".
                return CType(Me.FindControlRecursively("ListPriceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Price entered in a text box; no conversion to a number happens here, and the max-length
        ''' validator limits characters, not the amount.
        ''' </summary>
        Public ReadOnly Property ListPrice() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "ListPrice". The caller receives the text box, so "1,000" and "1000"
                ' arrive as different strings.
                return CType(Me.FindControlRecursively("ListPrice"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for ListPrice.
        ''' </summary>
        Public ReadOnly Property ListPriceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "ListPriceRequiredFieldValidator".
                return CType(Me.FindControlRecursively("ListPriceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for ListPrice. For example, "250000.00" counts nine characters, including
        ''' the decimal point.
        ''' </summary>
        Public ReadOnly Property ListPriceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "ListPriceTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("ListPriceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for ListPrice. Any check that the text is a valid amount would have to
        ''' come from it or from a custom validator.
        ''' </summary>
        Public ReadOnly Property ListPriceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "ListPriceFieldValueValidator".
                return CType(Me.FindControlRecursively("ListPriceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for ListPrice.
        ''' </summary>
        Public ReadOnly Property ListPriceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "ListPriceRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("ListPriceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for ListPrice.
        ''' </summary>
        Public ReadOnly Property ListPriceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "ListPriceCustomValidator".
                return CType(Me.FindControlRecursively("ListPriceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for repair costs.
        ''' </summary>
        Public ReadOnly Property RepairCostsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "RepairCostsLabel".
                return CType(Me.FindControlRecursively("RepairCostsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Repair costs, handled like ListPrice.
        ''' </summary>
        Public ReadOnly Property RepairCosts() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "RepairCosts". The plural "Costs" is part of every key in this group.
                return CType(Me.FindControlRecursively("RepairCosts"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for RepairCosts.
        ''' </summary>
        Public ReadOnly Property RepairCostsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "RepairCostsRequiredFieldValidator".
                return CType(Me.FindControlRecursively("RepairCostsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for RepairCosts, counting characters rather than the amount.
        ''' </summary>
        Public ReadOnly Property RepairCostsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "RepairCostsTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("RepairCostsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for RepairCosts.
        ''' </summary>
        Public ReadOnly Property RepairCostsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "RepairCostsFieldValueValidator".
                return CType(Me.FindControlRecursively("RepairCostsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for RepairCosts.
        ''' </summary>
        Public ReadOnly Property RepairCostsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "RepairCostsRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("RepairCostsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for RepairCosts.
        ''' </summary>
        Public ReadOnly Property RepairCostsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "RepairCostsCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("RepairCostsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the sales price.
        ''' </summary>
        Public ReadOnly Property SalesPriceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SalesPriceLabel".
                return CType(Me.FindControlRecursively("SalesPriceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Sales price, handled like ListPrice.
        ''' </summary>
        Public ReadOnly Property SalesPrice() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SalesPrice". No comparison with ListPrice is made in this class.
                return CType(Me.FindControlRecursively("SalesPrice"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SalesPrice.
        ''' </summary>
        Public ReadOnly Property SalesPriceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SalesPriceRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SalesPriceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SalesPrice.
        ''' </summary>
        Public ReadOnly Property SalesPriceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SalesPriceTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SalesPriceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SalesPrice.
        ''' </summary>
        Public ReadOnly Property SalesPriceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SalesPriceFieldValueValidator".
                return CType(Me.FindControlRecursively("SalesPriceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SalesPrice. A rule relating it to other price fields
        ''' would have to sit in a validator like this, because the accessors do none.
        ''' </summary>
        Public ReadOnly Property SalesPriceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SalesPriceRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SalesPriceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SalesPrice. It is the last accessor of the pricing group.
        ''' </summary>
        Public ReadOnly Property SalesPriceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SalesPriceCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("SalesPriceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption ID is "StyleLabel", but the input and its validators use the prefix
        ''' "Style1".
        ''' </summary>
        Public ReadOnly Property StyleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "StyleLabel", which lacks the "1" carried by the input and validator
                ' keys.
                return CType(Me.FindControlRecursively("StyleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Style text box. Its validators are looked up under "Style1...", not "Style...".
        ''' </summary>
        Public ReadOnly Property Style1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Style1". Looking up "Style" alone would not reach this control,
                ' because matching is by exact ID.
                return CType(Me.FindControlRecursively("Style1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' "Style1" &amp; "RequiredFieldValidator" gives this key.
        ''' </summary>
        Public ReadOnly Property Style1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "Style1RequiredFieldValidator".
                return CType(Me.FindControlRecursively("Style1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Style1, in characters.
        ''' </summary>
        Public ReadOnly Property Style1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "Style1TextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("Style1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Style1.
        ''' </summary>
        Public ReadOnly Property Style1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "Style1FieldValueValidator".
                return CType(Me.FindControlRecursively("Style1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Style1.
        ''' </summary>
        Public ReadOnly Property Style1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "Style1RecordControlCustomValidator".
                return CType(Me.FindControlRecursively("Style1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Style1.
        ''' </summary>
        Public ReadOnly Property Style1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "Style1CustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("Style1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the site view.
        ''' </summary>
        Public ReadOnly Property SiteViewLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SiteViewLabel".
                return CType(Me.FindControlRecursively("SiteViewLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Site view, free text.
        ''' </summary>
        Public ReadOnly Property SiteView() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SiteView".
                return CType(Me.FindControlRecursively("SiteView"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SiteView.
        ''' </summary>
        Public ReadOnly Property SiteViewRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SiteViewRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SiteViewRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SiteView.
        ''' </summary>
        Public ReadOnly Property SiteViewTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SiteViewTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SiteViewTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SiteView.
        ''' </summary>
        Public ReadOnly Property SiteViewFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SiteViewFieldValueValidator".
                return CType(Me.FindControlRecursively("SiteViewFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SiteView.
        ''' </summary>
        Public ReadOnly Property SiteViewRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                return CType(Me.FindControlRecursively("SiteViewRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SiteView.
        ''' </summary>
        Public ReadOnly Property SiteViewCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SiteViewCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("SiteViewCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Building details group begins here: SquareFeet, Rooms, Bathrooms, Bedrooms, YearBuilt
        ''' and Heat are all text boxes with the standard five validators.
        ''' </summary>
        Public ReadOnly Property SquareFeetLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "SquareFeetLabel". It is the first key of the building details group.
                return CType(Me.FindControlRecursively("SquareFeetLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Numeric-looking field held as text; any range or number check has to come from the
        ''' field-value or custom validators.
        ''' </summary>
        Public ReadOnly Property SquareFeet() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "SquareFeet". The caller gets the text, so "1200" and "1,200" are
                ' different strings here.
                return CType(Me.FindControlRecursively("SquareFeet"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for SquareFeet.
        ''' </summary>
        Public ReadOnly Property SquareFeetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "SquareFeetRequiredFieldValidator".
                return CType(Me.FindControlRecursively("SquareFeetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for SquareFeet. It caps characters, so a five-character limit still lets
        ''' "99999" through while "100000" is too long.
        ''' </summary>
        Public ReadOnly Property SquareFeetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "SquareFeetTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("SquareFeetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for SquareFeet.
        ''' </summary>
        Public ReadOnly Property SquareFeetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "SquareFeetFieldValueValidator".
                return CType(Me.FindControlRecursively("SquareFeetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for SquareFeet.
        ''' </summary>
        Public ReadOnly Property SquareFeetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "SquareFeetRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("SquareFeetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for SquareFeet.
        ''' </summary>
        Public ReadOnly Property SquareFeetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SquareFeetCustomValidator".
                return CType(Me.FindControlRecursively("SquareFeetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the room count.
        ''' </summary>
        Public ReadOnly Property RoomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "RoomsLabel".
                return CType(Me.FindControlRecursively("RoomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Room count as text.
        ''' </summary>
        Public ReadOnly Property Rooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Rooms".
                return CType(Me.FindControlRecursively("Rooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Rooms.
        ''' </summary>
        Public ReadOnly Property RoomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "RoomsRequiredFieldValidator".
                return CType(Me.FindControlRecursively("RoomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Rooms, counting characters, not rooms.
        ''' </summary>
        Public ReadOnly Property RoomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "RoomsTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("RoomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Rooms.
        ''' </summary>
        Public ReadOnly Property RoomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "RoomsFieldValueValidator".
                return CType(Me.FindControlRecursively("RoomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Rooms.
        ''' </summary>
        Public ReadOnly Property RoomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "RoomsRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("RoomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Rooms.
        ''' </summary>
        Public ReadOnly Property RoomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "RoomsCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("RoomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the bathroom count.
        ''' </summary>
        Public ReadOnly Property BathroomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "BathroomsLabel".
                return CType(Me.FindControlRecursively("BathroomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Bathroom count as text.
        ''' </summary>
        Public ReadOnly Property Bathrooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Bathrooms". A value such as "2.5" stays as text here.
                return CType(Me.FindControlRecursively("Bathrooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Bathrooms.
        ''' </summary>
        Public ReadOnly Property BathroomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "BathroomsRequiredFieldValidator".
                return CType(Me.FindControlRecursively("BathroomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Bathrooms.
        ''' </summary>
        Public ReadOnly Property BathroomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "BathroomsTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("BathroomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Bathrooms.
        ''' </summary>
        Public ReadOnly Property BathroomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "BathroomsFieldValueValidator".
                return CType(Me.FindControlRecursively("BathroomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Bathrooms.
        ''' </summary>
        Public ReadOnly Property BathroomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "BathroomsRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("BathroomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Bathrooms.
        ''' </summary>
        Public ReadOnly Property BathroomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "BathroomsCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("BathroomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the bedroom count.
        ''' </summary>
        Public ReadOnly Property BedroomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "BedroomsLabel".
                return CType(Me.FindControlRecursively("BedroomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Bedroom count as text.
        ''' </summary>
        Public ReadOnly Property Bedrooms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Bedrooms".
                return CType(Me.FindControlRecursively("Bedrooms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Bedrooms.
        ''' </summary>
        Public ReadOnly Property BedroomsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "BedroomsRequiredFieldValidator".
                return CType(Me.FindControlRecursively("BedroomsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Bedrooms.
        ''' </summary>
        Public ReadOnly Property BedroomsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "BedroomsTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("BedroomsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Bedrooms.
        ''' </summary>
        Public ReadOnly Property BedroomsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "BedroomsFieldValueValidator".
                return CType(Me.FindControlRecursively("BedroomsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Bedrooms.
        ''' </summary>
        Public ReadOnly Property BedroomsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "BedroomsRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("BedroomsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Bedrooms.
        ''' </summary>
        Public ReadOnly Property BedroomsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "BedroomsCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("BedroomsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the year built.
        ''' </summary>
        Public ReadOnly Property YearBuiltLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "YearBuiltLabel".
                return CType(Me.FindControlRecursively("YearBuiltLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Year built as text; the max-length validator caps its length, not its value.
        ''' </summary>
        Public ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "YearBuilt". No conversion to a number happens, so a four-digit entry
                ' is returned as a four-character string.
                return CType(Me.FindControlRecursively("YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for YearBuilt.
        ''' </summary>
        Public ReadOnly Property YearBuiltRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "YearBuiltRequiredFieldValidator".
                return CType(Me.FindControlRecursively("YearBuiltRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for YearBuilt. A four-character limit admits any four characters, letters
        ''' included.
        ''' </summary>
        Public ReadOnly Property YearBuiltTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "YearBuiltTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("YearBuiltTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for YearBuilt. Any range rule would sit here or in a custom validator.
        ''' </summary>
        Public ReadOnly Property YearBuiltFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "YearBuiltFieldValueValidator".
                return CType(Me.FindControlRecursively("YearBuiltFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for YearBuilt.
        ''' </summary>
        Public ReadOnly Property YearBuiltRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "YearBuiltRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("YearBuiltRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for YearBuilt.
        ''' </summary>
        Public ReadOnly Property YearBuiltCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "YearBuiltCustomValidator".
                return CType(Me.FindControlRecursively("YearBuiltCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the heat field.
        ''' </summary>
        Public ReadOnly Property HeatLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "HeatLabel".
                return CType(Me.FindControlRecursively("HeatLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Heat, free text.
        ''' </summary>
        Public ReadOnly Property Heat() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Heat". It is the last text box before the check boxes.
                return CType(Me.FindControlRecursively("Heat"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Required check for Heat.
        ''' </summary>
        Public ReadOnly Property HeatRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "HeatRequiredFieldValidator".
                return CType(Me.FindControlRecursively("HeatRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Length check for Heat.
        ''' </summary>
        Public ReadOnly Property HeatTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "HeatTextBoxMaxLengthValidator".
                return CType(Me.FindControlRecursively("HeatTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value check for Heat.
        ''' </summary>
        Public ReadOnly Property HeatFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HeatFieldValueValidator".
                return CType(Me.FindControlRecursively("HeatFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Heat.
        ''' </summary>
        Public ReadOnly Property HeatRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "HeatRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("HeatRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Heat. After it, the accessors switch to the three-validator
        ''' check box pattern.
        ''' </summary>
        Public ReadOnly Property HeatCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "HeatCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("HeatCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Amenity check boxes begin here and run through WasherSoftener, followed by Active. Each
        ''' has a caption, a check box and only three validators: field value, record-level custom
        ''' and plain custom.
        ''' </summary>
        Public ReadOnly Property PoolLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "PoolLabel". Check box captions are Literals too, just like
                ' text-field captions.
                return CType(Me.FindControlRecursively("PoolLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' A check box always posts a value, so no required or max-length validator is looked up
        ''' for these fields.
        ''' </summary>
        Public ReadOnly Property Pool() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Pool". The result is cast to FieldValueCheckBox, so a text box
                ' placed under this ID would throw.
                return CType(Me.FindControlRecursively("Pool"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' The first validator for a check box field; there is no required or max-length accessor
        ''' before it.
        ''' </summary>
        Public ReadOnly Property PoolFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "PoolFieldValueValidator". With no required or length lookups, a
                ' check box field makes five lookups: caption, box and three validators.
                return CType(Me.FindControlRecursively("PoolFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Pool.
        ''' </summary>
        Public ReadOnly Property PoolRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "PoolRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("PoolRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Pool.
        ''' </summary>
        Public ReadOnly Property PoolCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "PoolCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("PoolCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for air conditioning.
        ''' </summary>
        Public ReadOnly Property AirConditioningLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "AirConditioningLabel".
                return CType(Me.FindControlRecursively("AirConditioningLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Same three-validator pattern as Pool.
        ''' </summary>
        Public ReadOnly Property AirConditioning() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "AirConditioning". Reading its checked state gives a yes or no, with
                ' no text to parse.
                return CType(Me.FindControlRecursively("AirConditioning"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for AirConditioning, the first of its three validators.
        ''' </summary>
        Public ReadOnly Property AirConditioningFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "AirConditioningFieldValueValidator".
                return CType(Me.FindControlRecursively("AirConditioningFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for AirConditioning.
        ''' </summary>
        Public ReadOnly Property AirConditioningRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "AirConditioningRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("AirConditioningRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for AirConditioning.
        ''' </summary>
        Public ReadOnly Property AirConditioningCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "AirConditioningCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("AirConditioningCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the trash compactor flag.
        ''' </summary>
        Public ReadOnly Property CompactorTrashLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "CompactorTrashLabel".
                return CType(Me.FindControlRecursively("CompactorTrashLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property CompactorTrash() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "CompactorTrash".
                return CType(Me.FindControlRecursively("CompactorTrash"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for CompactorTrash.
        ''' </summary>
        Public ReadOnly Property CompactorTrashFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CompactorTrashFieldValueValidator".
                return CType(Me.FindControlRecursively("CompactorTrashFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for CompactorTrash.
        ''' </summary>
        Public ReadOnly Property CompactorTrashRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CompactorTrashRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("CompactorTrashRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for CompactorTrash.
        ''' </summary>
        Public ReadOnly Property CompactorTrashCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CompactorTrashCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("CompactorTrashCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the dishwasher flag.
        ''' </summary>
        Public ReadOnly Property DishwasherLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "DishwasherLabel".
                return CType(Me.FindControlRecursively("DishwasherLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Dishwasher() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Dishwasher".
                return CType(Me.FindControlRecursively("Dishwasher"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Dishwasher.
        ''' </summary>
        Public ReadOnly Property DishwasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "DishwasherFieldValueValidator".
                return CType(Me.FindControlRecursively("DishwasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Dishwasher.
        ''' </summary>
        Public ReadOnly Property DishwasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "DishwasherRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("DishwasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Dishwasher.
        ''' </summary>
        Public ReadOnly Property DishwasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DishwasherCustomValidator".
                return CType(Me.FindControlRecursively("DishwasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the disposal flag.
        ''' </summary>
        Public ReadOnly Property DisposalLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "DisposalLabel".
                return CType(Me.FindControlRecursively("DisposalLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Disposal() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Disposal".
                return CType(Me.FindControlRecursively("Disposal"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Disposal.
        ''' </summary>
        Public ReadOnly Property DisposalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "DisposalFieldValueValidator".
                return CType(Me.FindControlRecursively("DisposalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Disposal.
        ''' </summary>
        Public ReadOnly Property DisposalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "DisposalRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("DisposalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Disposal.
        ''' </summary>
        Public ReadOnly Property DisposalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DisposalCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("DisposalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the dryer flag.
        ''' </summary>
        Public ReadOnly Property DryerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "DryerLabel".
                return CType(Me.FindControlRecursively("DryerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Dryer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Dryer".
                return CType(Me.FindControlRecursively("Dryer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Dryer.
        ''' </summary>
        Public ReadOnly Property DryerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "DryerFieldValueValidator".
                return CType(Me.FindControlRecursively("DryerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Dryer.
        ''' </summary>
        Public ReadOnly Property DryerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "DryerRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("DryerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Dryer.
        ''' </summary>
        Public ReadOnly Property DryerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DryerCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("DryerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the fireplace flag.
        ''' </summary>
        Public ReadOnly Property FireplaceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "FireplaceLabel".
                return CType(Me.FindControlRecursively("FireplaceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Fireplace() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Fireplace".
                return CType(Me.FindControlRecursively("Fireplace"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Fireplace.
        ''' </summary>
        Public ReadOnly Property FireplaceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "FireplaceFieldValueValidator".
                return CType(Me.FindControlRecursively("FireplaceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Fireplace.
        ''' </summary>
        Public ReadOnly Property FireplaceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "FireplaceRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("FireplaceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Fireplace.
        ''' </summary>
        Public ReadOnly Property FireplaceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "FireplaceCustomValidator".
                return CType(Me.FindControlRecursively("FireplaceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the freezer flag.
        ''' </summary>
        Public ReadOnly Property FreezerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "FreezerLabel".
                return CType(Me.FindControlRecursively("FreezerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Freezer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Freezer".
                return CType(Me.FindControlRecursively("Freezer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Freezer.
        ''' </summary>
        Public ReadOnly Property FreezerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "FreezerFieldValueValidator".
                return CType(Me.FindControlRecursively("FreezerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Freezer.
        ''' </summary>
        Public ReadOnly Property FreezerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "FreezerRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("FreezerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Freezer.
        ''' </summary>
        Public ReadOnly Property FreezerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "FreezerCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("FreezerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the intercom flag.
        ''' </summary>
        Public ReadOnly Property IntercomLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "IntercomLabel".
                return CType(Me.FindControlRecursively("IntercomLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Intercom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Intercom".
                return CType(Me.FindControlRecursively("Intercom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Intercom.
        ''' </summary>
        Public ReadOnly Property IntercomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "IntercomFieldValueValidator".
                return CType(Me.FindControlRecursively("IntercomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Intercom.
        ''' </summary>
        Public ReadOnly Property IntercomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "IntercomRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("IntercomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Intercom.
        ''' </summary>
        Public ReadOnly Property IntercomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "IntercomCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("IntercomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the microwave flag.
        ''' </summary>
        Public ReadOnly Property MicrowaveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "MicrowaveLabel".
                return CType(Me.FindControlRecursively("MicrowaveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Microwave() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Microwave".
                return CType(Me.FindControlRecursively("Microwave"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Microwave.
        ''' </summary>
        Public ReadOnly Property MicrowaveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "MicrowaveFieldValueValidator".
                return CType(Me.FindControlRecursively("MicrowaveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Microwave.
        ''' </summary>
        Public ReadOnly Property MicrowaveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "MicrowaveRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("MicrowaveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Microwave.
        ''' </summary>
        Public ReadOnly Property MicrowaveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "MicrowaveCustomValidator".
                return CType(Me.FindControlRecursively("MicrowaveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the oven or range flag.
        ''' </summary>
        Public ReadOnly Property OvenRangeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "OvenRangeLabel".
                return CType(Me.FindControlRecursively("OvenRangeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property OvenRange() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "OvenRange".
                return CType(Me.FindControlRecursively("OvenRange"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for OvenRange.
        ''' </summary>
        Public ReadOnly Property OvenRangeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "OvenRangeFieldValueValidator".
                return CType(Me.FindControlRecursively("OvenRangeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for OvenRange.
        ''' </summary>
        Public ReadOnly Property OvenRangeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "OvenRangeRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("OvenRangeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for OvenRange.
        ''' </summary>
        Public ReadOnly Property OvenRangeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "OvenRangeCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("OvenRangeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the refrigerator flag.
        ''' </summary>
        Public ReadOnly Property RefrigeratorLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "RefrigeratorLabel".
                return CType(Me.FindControlRecursively("RefrigeratorLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Refrigerator() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Refrigerator".
                return CType(Me.FindControlRecursively("Refrigerator"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Refrigerator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "RefrigeratorFieldValueValidator".
                return CType(Me.FindControlRecursively("RefrigeratorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Refrigerator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "RefrigeratorRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("RefrigeratorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Refrigerator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "RefrigeratorCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("RefrigeratorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the storage room flag.
        ''' </summary>
        Public ReadOnly Property StorageRoomLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "StorageRoomLabel".
                return CType(Me.FindControlRecursively("StorageRoomLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property StorageRoom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "StorageRoom".
                return CType(Me.FindControlRecursively("StorageRoom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for StorageRoom.
        ''' </summary>
        Public ReadOnly Property StorageRoomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "StorageRoomFieldValueValidator".
                return CType(Me.FindControlRecursively("StorageRoomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for StorageRoom.
        ''' </summary>
        Public ReadOnly Property StorageRoomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "StorageRoomRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("StorageRoomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for StorageRoom.
        ''' </summary>
        Public ReadOnly Property StorageRoomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "StorageRoomCustomValidator".
                return CType(Me.FindControlRecursively("StorageRoomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the TV cable or dish flag.
        ''' </summary>
        Public ReadOnly Property TVCableDishLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "TVCableDishLabel". The upper-case "TV" must match the markup ID
                ' exactly.
                return CType(Me.FindControlRecursively("TVCableDishLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property TVCableDish() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "TVCableDish".
                return CType(Me.FindControlRecursively("TVCableDish"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for TVCableDish.
        ''' </summary>
        Public ReadOnly Property TVCableDishFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "TVCableDishFieldValueValidator".
                return CType(Me.FindControlRecursively("TVCableDishFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for TVCableDish.
        ''' </summary>
        Public ReadOnly Property TVCableDishRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "TVCableDishRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("TVCableDishRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for TVCableDish.
        ''' </summary>
        Public ReadOnly Property TVCableDishCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "TVCableDishCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("TVCableDishCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the washer flag.
        ''' </summary>
        Public ReadOnly Property WasherLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "WasherLabel". It is a different string from "WasherSoftenerLabel".
                return CType(Me.FindControlRecursively("WasherLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box; same pattern.
        ''' </summary>
        Public ReadOnly Property Washer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Washer".
                return CType(Me.FindControlRecursively("Washer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Washer.
        ''' </summary>
        Public ReadOnly Property WasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "WasherFieldValueValidator".
                return CType(Me.FindControlRecursively("WasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Washer.
        ''' </summary>
        Public ReadOnly Property WasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "WasherRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("WasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Washer.
        ''' </summary>
        Public ReadOnly Property WasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "WasherCustomValidator". Nothing when absent.
                return CType(Me.FindControlRecursively("WasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption for the water softener flag, whose keys all begin with "WasherSoftener".
        ''' </summary>
        Public ReadOnly Property WasherSoftenerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "WasherSoftenerLabel".
                return CType(Me.FindControlRecursively("WasherSoftenerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' The ID "WasherSoftener" is distinct from "Washer"; lookup is by exact ID, so the two
        ''' never match each other's controls.
        ''' </summary>
        Public ReadOnly Property WasherSoftener() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "WasherSoftener".
                return CType(Me.FindControlRecursively("WasherSoftener"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for WasherSoftener.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "WasherSoftenerFieldValueValidator".
                return CType(Me.FindControlRecursively("WasherSoftenerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for WasherSoftener.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "WasherSoftenerRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("WasherSoftenerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for WasherSoftener. It is the last of the amenity check boxes.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "WasherSoftenerCustomValidator". A type mismatch throws.
                return CType(Me.FindControlRecursively("WasherSoftenerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Last field on the form. Active is a check box like the amenities, with the same three
        ''' validators.
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key is "ActiveLabel".
                return CType(Me.FindControlRecursively("ActiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
    
        ''' <summary>
        ''' Check box flag with no required validator; an unticked box is a valid value.
        ''' </summary>
        Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The key is "Active". Its checked state reaches the caller with no conversion.
                return CType(Me.FindControlRecursively("Active"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property
    
        ''' <summary>
        ''' Field-value check for Active. Any rule on the flag would have to come from this one or
        ''' the two custom validators.
        ''' </summary>
        Public ReadOnly Property ActiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "ActiveFieldValueValidator".
                return CType(Me.FindControlRecursively("ActiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator for Active.
        ''' </summary>
        Public ReadOnly Property ActiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "ActiveRecordControlCustomValidator".
                return CType(Me.FindControlRecursively("ActiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for Active. It is the last control accessor before the typed
        ''' record and page helpers.
        ''' </summary>
        Public ReadOnly Property ActiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "ActiveCustomValidator". It returns Nothing if absent and raises
                ' InvalidCastException if another control type holds this ID.
                return CType(Me.FindControlRecursively("ActiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


#End Region    


#Region "Helper Properties"

    ''' <summary>
    ''' Overloads GetRecord with a typed version, so callers get a PropertyRecord without casting it
    ''' themselves. readWrite is passed to the base class unchanged.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord

        ' If GetRecordData returns Nothing, CType passes Nothing through, so callers must check
        ' the result. A record of another type raises InvalidCastException under Option Strict On.
        Return CType(MyBase.GetRecordData(readWrite), ZaldaLin.Business.PropertyRecord)
  
    End Function

    #End Region

    #Region "Base Page"

        ''' <summary>
        ''' Shadows hides the inherited Page only when accessed through this class. A reference
        ''' typed as a base class still gets the plain Page, so BasePage members must be reached
        ''' through a PropertyRecordControl reference.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Raises InvalidCastException when the hosting page does not derive from BasePage.
                ' While the control is not yet on a page, MyBase.Page is Nothing and Nothing is
                ' returned.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    #End Region

End Class

#End Region

    
End Namespace

#Region "Imports statements"
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZaldaLin.Business
Imports ZaldaLin.Data
#End Region 

Namespace UI.Controls.EditPropertyPage

#Region "Class PropertyRecordControl"

    ''' <summary>
    ''' Controls the User interface for the Property table.
    ''' </summary>
    <PersistChildren(true), _
     Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     ToolboxData("<{0}:PropertyRecordControl runat=server></{0}:PropertyRecordControl>")> _
    Public Class PropertyRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Every instance runs the special hookups once, during construction. At that point the
        ''' child controls declared in markup are not attached yet, so the lookup properties below
        ''' cannot find them.
        ''' </summary>
        Public Sub New()
            ' This call binds to this class's own method. A subclass that shadows
            ' AddSpecialEventHookUps does not change what runs here.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This is the place for event hookups that must exist from construction on. It is not
        ''' Overridable, so a subclass cannot replace what the constructor calls.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        #Region "Controls"

        ''' <summary>
        ''' Every property in this region follows one pattern: a recursive search from this control
        ''' for a child with a fixed ID, then a CType to the expected control type. Nothing is
        ''' cached, so each read repeats the whole search. When a method uses the same control
        ''' several times, read it once into a local.
        ''' </summary>
        Public ReadOnly Property PropertyDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                ' The ID string must match the control's ID in the markup exactly, including case
                ' and trailing digits. Renaming either side alone breaks the lookup. If the search
                ' yields Nothing, CType passes Nothing through. If it finds a control of another
                ' type, CType throws InvalidCastException. Option Strict On is why the explicit
                ' cast is required.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' This is the dialog title literal. Like the icon above, it has no field or validators
        ''' attached.
        ''' </summary>
        Public ReadOnly Property PropertyDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each data field below comes as a group: a label literal, the input control, then its
        ''' validators. The validators are looked up one by one by their own IDs.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label's ID is the field ID "Description" followed by "Label". The literal
                ' and the text box are found by separate searches, so renaming one control in
                ' markup leaves the other lookup unchanged.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' This is the description text box. It is the first field with the full text-box validator
        ''' set: required, max length, field value, record-control custom and plain custom.
        ''' </summary>
        Public ReadOnly Property Description() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' "Description" is also the first part of "LongDescription" and of every ID in
                ' both description groups. The two text boxes are still separate controls, each
                ' named here by its own full string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required-field validator is looked up like any other control. Its ID is the field's
        ''' control ID plus the validator kind, and markup must use the same concatenation.
        ''' </summary>
        Public ReadOnly Property DescriptionRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Worked example of the naming rule: "Description" + "RequiredFieldValidator"
                ' gives the string below. The same rule gives
                ' "LongDescriptionRequiredFieldValidator" for the next group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator exists only for text-box fields. The drop-down and check-box
        ''' fields below have none.
        ''' </summary>
        Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The string joins "Description" and "TextBoxMaxLengthValidator". The "TextBox"
                ' part belongs to the validator kind, not to the field name, so a field renamed in
                ' markup changes only the prefix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the field-value validator of the description group, looked up as "Description" +
        ''' "FieldValueValidator". A control with that ID but another type makes the cast throw.
        ''' </summary>
        Public ReadOnly Property DescriptionFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Two custom validators exist per field and are distinct controls: this one is the
        ''' RecordControlCustomValidator, and the next is the plain CustomValidator. Their IDs
        ''' differ only by the "RecordControl" part, so they are easy to swap by mistake.
        ''' </summary>
        Public ReadOnly Property DescriptionRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The cast target is RecordControlCustomValidator. If this line is pointed at the
                ' plain custom validator's ID, it throws, unless that control happens to have this
                ' type too.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the plain CustomValidator that closes the description group. Its ID lacks the
        ''' "RecordControl" middle part of the validator above.
        ''' </summary>
        Public ReadOnly Property DescriptionCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the literal labelling the long description. Its ID adds "Label" to
        ''' "LongDescription", following the same rule as DescriptionLabel.
        ''' </summary>
        Public ReadOnly Property LongDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The long description uses the same text-box control type and validator set as the short
        ''' description.
        ''' </summary>
        Public ReadOnly Property LongDescription() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Both description boxes have the FieldValueTextBox type, so code written for one
                ' accepts the other. Each read still runs its own search with its own ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescription"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the required-field validator of the long description, found as "LongDescription"
        ''' + "RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property LongDescriptionRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the long description's max-length validator. No length value appears in this
        ''' class; the property only hands back the control that holds it.
        ''' </summary>
        Public ReadOnly Property LongDescriptionTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the long description's field-value validator. Like the rest of the group, its ID
        ''' starts with "LongDescription" rather than "Description".
        ''' </summary>
        Public ReadOnly Property LongDescriptionFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the long description's record-control custom validator, typed as
        ''' RecordControlCustomValidator so its specific members are reachable without a further
        ''' cast.
        ''' </summary>
        Public ReadOnly Property LongDescriptionRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the long description's plain custom validator, the fifth and last validator of
        ''' that group.
        ''' </summary>
        Public ReadOnly Property LongDescriptionCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the date label. Its ID has no digit, so "DateLabel" cannot be built by appending
        ''' "Label" to the control ID "Date1".
        ''' </summary>
        Public ReadOnly Property DateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The control ID is Date1 while its label is DateLabel. Lookups must use Date1 as written,
        ''' and the validators below are prefixed Date1 too.
        ''' </summary>
        Public ReadOnly Property Date1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The string is "Date1", digit included. A lookup under "Date" would not name this
                ' text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the date's required-field validator. Its ID is built from "Date1", giving
        ''' "Date1RequiredFieldValidator", and not from the label's "Date" stem.
        ''' </summary>
        Public ReadOnly Property Date1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' A max-length validator is present for the date text box as well, so the date is entered
        ''' as text.
        ''' </summary>
        Public ReadOnly Property Date1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Worked example: "Date1" + "TextBoxMaxLengthValidator" produces the ID looked up
                ' here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the date's field-value validator, found under "Date1FieldValueValidator".
        ''' </summary>
        Public ReadOnly Property Date1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the date's record-control custom validator. Like every validator ID in this
        ''' group, it starts with "Date1".
        ''' </summary>
        Public ReadOnly Property Date1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the date's plain custom validator. It is the last validator in the Date1 group;
        ''' the hyperlink lookup follows it.
        ''' </summary>
        Public ReadOnly Property Date1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This link is typed as the application's own FvDsHyperLink class. A control with this ID
        ''' of any other type throws on the cast. It is the only field-level link on a text-box
        ''' field in this record.
        ''' </summary>
        Public ReadOnly Property Date1FvDsHyperLink() As Global.ZaldaLin.UI.FvDsHyperLink
            Get
                ' The cast target is written with Global so that "ZaldaLin.UI" resolves from the
                ' root namespace and not relative to the enclosing UI.Controls namespace.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), Global.ZaldaLin.UI.FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Returns the label of the property type drop-down. Its ID keeps the field's "Id" ending:
        ''' "PropertyTypeId" + "Label".
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The property type is a drop-down. Its group has no max-length validator, only required,
        ''' field value and the two custom validators.
        ''' </summary>
        Public ReadOnly Property PropertyTypeId() As Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast is to FieldValueDropDown. A text box placed under this ID in markup
                ' would make this line throw, because the two types differ.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeId"), Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property type's required-field validator, found as "PropertyTypeId" +
        ''' "RequiredFieldValidator". It is the first validator in a group of four.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property type's field-value validator. The drop-down group goes straight
        ''' from the required-field validator to this one, with no max-length step between.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property type's record-control custom validator, looked up under
        ''' "PropertyTypeIdRecordControlCustomValidator".
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property type's plain custom validator, the fourth and last validator in
        ''' this drop-down group.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The property type link is typed as the application's own FvLlsHyperLink class. A control
        ''' with this ID of another type throws on the cast.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFvLlsHyperLink() As Global.ZaldaLin.UI.FvLlsHyperLink
            Get
                ' The ID joins "PropertyTypeId" and "FvLlsHyperLink". The "Lls" spelling differs
                ' from the date link's "Ds", and each link is cast to its own class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFvLlsHyperLink"), Global.ZaldaLin.UI.FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Returns the garage type label, looked up as "GarageTypeId" + "Label".
        ''' </summary>
        Public ReadOnly Property GarageTypeIdLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The garage type is a drop-down with the same validator set and link type as the property
        ''' type.
        ''' </summary>
        Public ReadOnly Property GarageTypeId() As Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The garage type drop-down is cast to FieldValueDropDown, the same type as the
                ' property type drop-down. The two are found independently by their own IDs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeId"), Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Returns the garage type's required-field validator, found under
        ''' "GarageTypeIdRequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property GarageTypeIdRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the garage type's field-value validator. As with the other drop-downs, no
        ''' max-length validator sits before it.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the garage type's record-control custom validator. Its ID differs from the
        ''' property type's only in the "GarageTypeId" prefix.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the garage type's plain custom validator, the last of the four in this group.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This FvLlsHyperLink belongs to the garage type drop-down. It is looked up independently
        ''' of the one for the property type.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFvLlsHyperLink() As Global.ZaldaLin.UI.FvLlsHyperLink
            Get
                ' Only the "GarageTypeId" prefix separates this ID from the property type link's
                ' ID. A line copied between the two groups without changing the prefix would
                ' return the other group's link.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFvLlsHyperLink"), Global.ZaldaLin.UI.FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Returns the label of the first property address line. "AddressLine1" + "Label" gives the
        ''' ID, with the digit placed before "Label".
        ''' </summary>
        Public ReadOnly Property AddressLine1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The property address block runs from AddressLine1 to State. Each field is a text box
        ''' except State.
        ''' </summary>
        Public ReadOnly Property AddressLine1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The text box ID "AddressLine1" ends in a digit, and every ID in its group
                ' carries that digit right after "AddressLine".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the required-field validator of the first address line, found under
        ''' "AddressLine1RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property AddressLine1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first address line's max-length validator, one of the five validators in
        ''' this text-box group.
        ''' </summary>
        Public ReadOnly Property AddressLine1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first address line's field-value validator, found as "AddressLine1" +
        ''' "FieldValueValidator".
        ''' </summary>
        Public ReadOnly Property AddressLine1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first address line's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AddressLine1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first address line's plain custom validator, the last control in the
        ''' AddressLine1 group.
        ''' </summary>
        Public ReadOnly Property AddressLine1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the label of the second address line, under the ID "AddressLine2Label".
        ''' </summary>
        Public ReadOnly Property AddressLine2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The second address line carries a required-field validator like the first. Whether it is
        ''' enforced depends on the markup, not on this lookup.
        ''' </summary>
        Public ReadOnly Property AddressLine2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID differs from "AddressLine1" only in its last digit, so a one-character
                ' slip in either string silently returns the other line's text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second address line's required-field validator, found under
        ''' "AddressLine2RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property AddressLine2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second address line's max-length validator.
        ''' </summary>
        Public ReadOnly Property AddressLine2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second address line's field-value validator, under
        ''' "AddressLine2FieldValueValidator".
        ''' </summary>
        Public ReadOnly Property AddressLine2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second address line's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AddressLine2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second address line's plain custom validator, the last lookup of the
        ''' AddressLine2 group.
        ''' </summary>
        Public ReadOnly Property AddressLine2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city label of the property address, under "CityLabel". The seller and agent
        ''' cities use their own prefixed IDs.
        ''' </summary>
        Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property's city text box. Its ID "City" has no prefix, unlike "SellerCity"
        ''' and "AgentCity" further down.
        ''' </summary>
        Public ReadOnly Property City() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city's required-field validator, found as "City" + "RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property CityRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city's max-length validator, under "CityTextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property CityTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city's field-value validator.
        ''' </summary>
        Public ReadOnly Property CityFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city's record-control custom validator, typed as
        ''' RecordControlCustomValidator.
        ''' </summary>
        Public ReadOnly Property CityRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the city's plain custom validator, the last of the City group.
        ''' </summary>
        Public ReadOnly Property CityCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip label of the property address, under "ZipLabel".
        ''' </summary>
        Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Zip is a text box, so any format rule lives in the validators found by ID, not here.
        ''' </summary>
        Public ReadOnly Property Zip() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The unprefixed ID "Zip" names the property's own postal field. "SellerZip" and
                ' "AgentZip" are separate controls with separate lookups.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip's required-field validator, found under "ZipRequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property ZipRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip's max-length validator, found as "Zip" + "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property ZipTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip's field-value validator.
        ''' </summary>
        Public ReadOnly Property ZipFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property ZipRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the zip's plain custom validator, closing the Zip group.
        ''' </summary>
        Public ReadOnly Property ZipCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the property's state label, under "StateLabel". Its type is Literal, like every
        ''' other label here.
        ''' </summary>
        Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The property's State is a drop-down with no max-length validator. SellerState and
        ''' AgentState, by contrast, are text boxes with one. Code treating all three alike must
        ''' allow for the different control types.
        ''' </summary>
        Public ReadOnly Property State() As Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast is to FieldValueDropDown. Code that reads SellerState or AgentState as
                ' text boxes cannot reuse this property's result the same way.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Returns the state drop-down's required-field validator, the first of four in this group.
        ''' </summary>
        Public ReadOnly Property StateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the state's field-value validator. No "StateTextBoxMaxLengthValidator" property
        ''' exists in this class.
        ''' </summary>
        Public ReadOnly Property StateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the state's record-control custom validator, under
        ''' "StateRecordControlCustomValidator".
        ''' </summary>
        Public ReadOnly Property StateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the state's plain custom validator, the last lookup before the seller block
        ''' begins.
        ''' </summary>
        Public ReadOnly Property StateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The seller block runs from SellerTitle to SellerWebPage. The agent block from AgentTitle
        ''' to AgentWebPage mirrors it field for field, with the same control types and validator
        ''' sets. A field added to one block does not appear in the other unless added there too.
        ''' </summary>
        Public ReadOnly Property SellerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The first seller ID is "SellerTitleLabel". From here to SellerWebPage, every ID
                ' begins with "Seller".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title text box, typed as FieldValueTextBox and found under
        ''' "SellerTitle".
        ''' </summary>
        Public ReadOnly Property SellerTitle() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitle"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title's required-field validator, under
        ''' "SellerTitleRequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property SellerTitleRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title's max-length validator, found as "SellerTitle" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerTitleTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerTitleFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerTitleRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller title's plain custom validator, the last in the SellerTitle group.
        ''' </summary>
        Public ReadOnly Property SellerTitleCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address label. The seller uses "Address1" where the property
        ''' uses "AddressLine1", so the two ID families are not interchangeable.
        ''' </summary>
        Public ReadOnly Property SellerAddress1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address text box, under "SellerAddress1".
        ''' </summary>
        Public ReadOnly Property SellerAddress1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address required-field validator, found under
        ''' "SellerAddress1RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property SellerAddress1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address max-length validator.
        ''' </summary>
        Public ReadOnly Property SellerAddress1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address field-value validator, under
        ''' "SellerAddress1FieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SellerAddress1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerAddress1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's first address plain custom validator, closing that group.
        ''' </summary>
        Public ReadOnly Property SellerAddress1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address label, under "SellerAddress2Label".
        ''' </summary>
        Public ReadOnly Property SellerAddress2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address text box. Its ID differs from the first address
        ''' line's only in the final digit.
        ''' </summary>
        Public ReadOnly Property SellerAddress2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerAddress2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address max-length validator, under
        ''' "SellerAddress2TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerAddress2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerAddress2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerAddress2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller's second address plain custom validator, the last of the
        ''' SellerAddress2 group.
        ''' </summary>
        Public ReadOnly Property SellerAddress2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city label, under "SellerCityLabel".
        ''' </summary>
        Public ReadOnly Property SellerCityLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city text box. It is a separate control from the property's "City",
        ''' even where both hold the same value.
        ''' </summary>
        Public ReadOnly Property SellerCity() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCity"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city's required-field validator, found as "SellerCity" +
        ''' "RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property SellerCityRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city's max-length validator.
        ''' </summary>
        Public ReadOnly Property SellerCityTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city's field-value validator, under "SellerCityFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SellerCityFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerCityRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller city's plain custom validator, closing that group.
        ''' </summary>
        Public ReadOnly Property SellerCityCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state label, under "SellerStateLabel".
        ''' </summary>
        Public ReadOnly Property SellerStateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' SellerState is a FieldValueTextBox, not a drop-down like the property's State, so its
        ''' value is free text limited only by its validators.
        ''' </summary>
        Public ReadOnly Property SellerState() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Unlike State above, this cast is to FieldValueTextBox. A drop-down under this ID
                ' would make the line throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerState"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerStateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state's max-length validator. It exists because this state is a text
        ''' box; the property State group has no counterpart.
        ''' </summary>
        Public ReadOnly Property SellerStateTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state's field-value validator, under
        ''' "SellerStateFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SellerStateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerStateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller state's plain custom validator, the last of the SellerState group.
        ''' </summary>
        Public ReadOnly Property SellerStateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip label, under "SellerZipLabel".
        ''' </summary>
        Public ReadOnly Property SellerZipLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip text box, found under "SellerZip".
        ''' </summary>
        Public ReadOnly Property SellerZip() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZip"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerZipRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip's max-length validator, found as "SellerZip" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerZipTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerZipFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip's record-control custom validator, under
        ''' "SellerZipRecordControlCustomValidator".
        ''' </summary>
        Public ReadOnly Property SellerZipRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller zip's plain custom validator.
        ''' </summary>
        Public ReadOnly Property SellerZipCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country label. The property address block has no country field, so
        ''' this group has no unprefixed counterpart.
        ''' </summary>
        Public ReadOnly Property SellerCountryLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country text box, typed as FieldValueTextBox.
        ''' </summary>
        Public ReadOnly Property SellerCountry() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountry"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country's required-field validator, under
        ''' "SellerCountryRequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property SellerCountryRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country's max-length validator.
        ''' </summary>
        Public ReadOnly Property SellerCountryTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerCountryFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerCountryRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller country's plain custom validator, closing the SellerCountry group.
        ''' </summary>
        Public ReadOnly Property SellerCountryCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone label, under "SellerTelephoneLabel". The ID has no
        ''' digit.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone text box. "SellerTelephone" is also the start of
        ''' every "SellerTelephone2" ID, so the two groups must be told apart by the digit.
        ''' </summary>
        Public ReadOnly Property SellerTelephone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone's max-length validator, under
        ''' "SellerTelephoneTextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerTelephoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first seller telephone's plain custom validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone label. Here the digit comes before "Label":
        ''' "SellerTelephone2Label".
        ''' </summary>
        Public ReadOnly Property SellerTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The second telephone field has the suffix 2 in its ID. Validator IDs put the suffix
        ''' before the validator kind, as in SellerTelephone2RequiredFieldValidator.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The lookup string is "SellerTelephone2". Dropping the digit returns the first
                ' telephone box, which has the same type and so would not throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone's max-length validator, found as "SellerTelephone2"
        ''' + "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerTelephone2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second seller telephone's plain custom validator, closing that group.
        ''' </summary>
        Public ReadOnly Property SellerTelephone2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax label, under "SellerFaxLabel".
        ''' </summary>
        Public ReadOnly Property SellerFaxLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax text box, typed as FieldValueTextBox like the telephone boxes.
        ''' </summary>
        Public ReadOnly Property SellerFax() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFax"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerFaxRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax's max-length validator, under
        ''' "SellerFaxTextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SellerFaxTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax's field-value validator.
        ''' </summary>
        Public ReadOnly Property SellerFaxFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerFaxRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller fax's plain custom validator.
        ''' </summary>
        Public ReadOnly Property SellerFaxCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email label, under "SellerEmailLabel".
        ''' </summary>
        Public ReadOnly Property SellerEmailLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The email is a plain text box. Any format check must come from the validators found by
        ''' ID.
        ''' </summary>
        Public ReadOnly Property SellerEmail() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The lookup uses "SellerEmail". Its validator IDs below all start with this exact
                ' string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmail"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerEmailRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email's max-length validator.
        ''' </summary>
        Public ReadOnly Property SellerEmailTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email's field-value validator, under
        ''' "SellerEmailFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SellerEmailFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerEmailRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller email's plain custom validator.
        ''' </summary>
        Public ReadOnly Property SellerEmailCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page label, under "SellerWebPageLabel".
        ''' </summary>
        Public ReadOnly Property SellerWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The web page field is a text box, not a link control.
        ''' </summary>
        Public ReadOnly Property SellerWebPage() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cast is to FieldValueTextBox. A hyperlink control placed under this ID would
                ' make it throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPage"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page's required-field validator.
        ''' </summary>
        Public ReadOnly Property SellerWebPageRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page's max-length validator.
        ''' </summary>
        Public ReadOnly Property SellerWebPageTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page's field-value validator, under
        ''' "SellerWebPageFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SellerWebPageFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SellerWebPageRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the seller web page's plain custom validator, the last lookup of the seller
        ''' block.
        ''' </summary>
        Public ReadOnly Property SellerWebPageCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This starts the agent block, which mirrors the seller block above with the Agent prefix
        ''' in every ID.
        ''' </summary>
        Public ReadOnly Property AgentTitleLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Worked example of the mirror: "SellerTitleLabel" becomes "AgentTitleLabel" by
                ' swapping only the prefix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title text box, the agent counterpart of SellerTitle.
        ''' </summary>
        Public ReadOnly Property AgentTitle() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitle"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title's required-field validator, under
        ''' "AgentTitleRequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property AgentTitleRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentTitleTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentTitleFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTitleRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent title's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTitleCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address label. Like the seller, the agent uses "Address1", not
        ''' "AddressLine1".
        ''' </summary>
        Public ReadOnly Property AgentAddress1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address text box, under "AgentAddress1".
        ''' </summary>
        Public ReadOnly Property AgentAddress1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address record-control custom validator, under
        ''' "AgentAddress1RecordControlCustomValidator".
        ''' </summary>
        Public ReadOnly Property AgentAddress1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's first address plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address label, under "AgentAddress2Label".
        ''' </summary>
        Public ReadOnly Property AgentAddress2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address text box.
        ''' </summary>
        Public ReadOnly Property AgentAddress2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentAddress2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent's second address plain custom validator, closing the AgentAddress2
        ''' group.
        ''' </summary>
        Public ReadOnly Property AgentAddress2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city label, under "AgentCityLabel".
        ''' </summary>
        Public ReadOnly Property AgentCityLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city text box, separate from both "City" and "SellerCity".
        ''' </summary>
        Public ReadOnly Property AgentCity() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCity"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentCityRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city's max-length validator, found as "AgentCity" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property AgentCityTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentCityFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentCityRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent city's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentCityCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state label, under "AgentStateLabel".
        ''' </summary>
        Public ReadOnly Property AgentStateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' AgentState is a text box with a max-length validator, matching SellerState rather than
        ''' the property's State drop-down.
        ''' </summary>
        Public ReadOnly Property AgentState() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cast is to FieldValueTextBox, the same type as SellerState's, so one helper
                ' taking a FieldValueTextBox can serve both.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentState"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentStateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state's max-length validator, the counterpart of
        ''' SellerStateTextBoxMaxLengthValidator.
        ''' </summary>
        Public ReadOnly Property AgentStateTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentStateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentStateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent state's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentStateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip label, under "AgentZipLabel".
        ''' </summary>
        Public ReadOnly Property AgentZipLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip text box.
        ''' </summary>
        Public ReadOnly Property AgentZip() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZip"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentZipRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentZipTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip's field-value validator, under "AgentZipFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property AgentZipFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentZipRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent zip's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentZipCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country label, under "AgentCountryLabel".
        ''' </summary>
        Public ReadOnly Property AgentCountryLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country text box, typed as FieldValueTextBox.
        ''' </summary>
        Public ReadOnly Property AgentCountry() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountry"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentCountryRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentCountryTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentCountryFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentCountryRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent country's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentCountryCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone label, under "AgentTelephoneLabel" with no digit.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone text box. Its ID is a prefix of every
        ''' "AgentTelephone2" ID.
        ''' </summary>
        Public ReadOnly Property AgentTelephone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first agent telephone's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone label, under "AgentTelephone2Label".
        ''' </summary>
        Public ReadOnly Property AgentTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Like the seller's second telephone, the digit 2 sits before the validator kind in each
        ''' related ID.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The string "AgentTelephone2" must keep its digit. Without it, this returns the
                ' first agent telephone box, with no cast error to signal the slip.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the second agent telephone's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentTelephone2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax label, under "AgentFaxLabel".
        ''' </summary>
        Public ReadOnly Property AgentFaxLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax text box.
        ''' </summary>
        Public ReadOnly Property AgentFax() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFax"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentFaxRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax's max-length validator, found as "AgentFax" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property AgentFaxTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentFaxFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentFaxRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent fax's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentFaxCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email label, under "AgentEmailLabel".
        ''' </summary>
        Public ReadOnly Property AgentEmailLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email text box, the counterpart of SellerEmail.
        ''' </summary>
        Public ReadOnly Property AgentEmail() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmail"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent email's plain custom validator.
        ''' </summary>
        Public ReadOnly Property AgentEmailCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page label, under "AgentWebPageLabel".
        ''' </summary>
        Public ReadOnly Property AgentWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page text box, typed as FieldValueTextBox like the seller's.
        ''' </summary>
        Public ReadOnly Property AgentWebPage() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPage"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page's required-field validator.
        ''' </summary>
        Public ReadOnly Property AgentWebPageRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page's max-length validator.
        ''' </summary>
        Public ReadOnly Property AgentWebPageTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page's field-value validator.
        ''' </summary>
        Public ReadOnly Property AgentWebPageFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AgentWebPageRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the agent web page's plain custom validator, the last lookup of the agent block.
        ''' </summary>
        Public ReadOnly Property AgentWebPageCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The money fields start here: currency, list price, repair costs and sales price. Each is
        ''' a text box with the full text-box validator set, so amounts arrive as text and are
        ''' checked by those validators.
        ''' </summary>
        Public ReadOnly Property CurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The currency label is a Literal found under "CurrencyLabel", following the same
                ' label rule as every field group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Currency is entered as free text in its own field, separate from the price boxes.
        ''' </summary>
        Public ReadOnly Property Currency() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The lookup uses "Currency". Its validator IDs below are that string plus each
                ' validator kind.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the currency's required-field validator.
        ''' </summary>
        Public ReadOnly Property CurrencyRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the currency's max-length validator, under "CurrencyTextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property CurrencyTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the currency's field-value validator.
        ''' </summary>
        Public ReadOnly Property CurrencyFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the currency's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property CurrencyRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the currency's plain custom validator.
        ''' </summary>
        Public ReadOnly Property CurrencyCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price label, under "ListPriceLabel".
        ''' </summary>
        Public ReadOnly Property ListPriceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' List price, repair costs and sales price are separate fields. Nothing in this class
        ''' relates one to another.
        ''' </summary>
        Public ReadOnly Property ListPrice() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The list price box is cast to FieldValueTextBox, so reading an amount from it
                ' means reading text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPrice"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price's required-field validator.
        ''' </summary>
        Public ReadOnly Property ListPriceRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price's max-length validator, found as "ListPrice" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property ListPriceTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price's field-value validator.
        ''' </summary>
        Public ReadOnly Property ListPriceFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property ListPriceRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list price's plain custom validator.
        ''' </summary>
        Public ReadOnly Property ListPriceCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs label. The ID uses the plural "RepairCosts" throughout the
        ''' group.
        ''' </summary>
        Public ReadOnly Property RepairCostsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs text box, under "RepairCosts".
        ''' </summary>
        Public ReadOnly Property RepairCosts() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCosts"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs' required-field validator.
        ''' </summary>
        Public ReadOnly Property RepairCostsRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs' max-length validator.
        ''' </summary>
        Public ReadOnly Property RepairCostsTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs' field-value validator.
        ''' </summary>
        Public ReadOnly Property RepairCostsFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs' record-control custom validator.
        ''' </summary>
        Public ReadOnly Property RepairCostsRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the repair costs' plain custom validator.
        ''' </summary>
        Public ReadOnly Property RepairCostsCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price label, under "SalesPriceLabel".
        ''' </summary>
        Public ReadOnly Property SalesPriceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price text box, the last of the money fields.
        ''' </summary>
        Public ReadOnly Property SalesPrice() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPrice"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price's required-field validator.
        ''' </summary>
        Public ReadOnly Property SalesPriceRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price's max-length validator.
        ''' </summary>
        Public ReadOnly Property SalesPriceTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price's field-value validator, under "SalesPriceFieldValueValidator".
        ''' </summary>
        Public ReadOnly Property SalesPriceFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SalesPriceRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the sales price's plain custom validator, closing the money fields.
        ''' </summary>
        Public ReadOnly Property SalesPriceCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The detail fields that follow, from Style1 to Heat, are text boxes. That includes
        ''' numeric ones such as rooms and year built.
        ''' </summary>
        Public ReadOnly Property StyleLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label string is "StyleLabel", without the digit that the control ID carries.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StyleLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The control ID is Style1 while its label is StyleLabel. Lookups and validator IDs must
        ''' use Style1 as written.
        ''' </summary>
        Public ReadOnly Property Style1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The string is "Style1". A lookup under "Style" names no control in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the style's required-field validator. Worked example: "Style1" +
        ''' "RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property Style1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the style's max-length validator, under "Style1TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property Style1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the style's field-value validator.
        ''' </summary>
        Public ReadOnly Property Style1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the style's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property Style1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the style's plain custom validator.
        ''' </summary>
        Public ReadOnly Property Style1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view label, under "SiteViewLabel".
        ''' </summary>
        Public ReadOnly Property SiteViewLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view text box.
        ''' </summary>
        Public ReadOnly Property SiteView() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteView"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view's required-field validator.
        ''' </summary>
        Public ReadOnly Property SiteViewRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view's max-length validator.
        ''' </summary>
        Public ReadOnly Property SiteViewTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view's field-value validator.
        ''' </summary>
        Public ReadOnly Property SiteViewFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SiteViewRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the site view's plain custom validator.
        ''' </summary>
        Public ReadOnly Property SiteViewCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet label, under "SquareFeetLabel".
        ''' </summary>
        Public ReadOnly Property SquareFeetLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Square feet is a text box, so the value is text until validated.
        ''' </summary>
        Public ReadOnly Property SquareFeet() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The lookup string "SquareFeet" is also the prefix of each of this field's five
                ' validator IDs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeet"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet required-field validator.
        ''' </summary>
        Public ReadOnly Property SquareFeetRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet max-length validator.
        ''' </summary>
        Public ReadOnly Property SquareFeetTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet field-value validator.
        ''' </summary>
        Public ReadOnly Property SquareFeetFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet record-control custom validator.
        ''' </summary>
        Public ReadOnly Property SquareFeetRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the square feet plain custom validator.
        ''' </summary>
        Public ReadOnly Property SquareFeetCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms label, under "RoomsLabel".
        ''' </summary>
        Public ReadOnly Property RoomsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Rooms, bathrooms and bedrooms are each a separate text box with the full text-box
        ''' validator set.
        ''' </summary>
        Public ReadOnly Property Rooms() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID "Rooms" is a plain word, distinct from "Bathrooms" and "Bedrooms", which
                ' are found by their own strings.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Rooms"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms' required-field validator.
        ''' </summary>
        Public ReadOnly Property RoomsRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms' max-length validator.
        ''' </summary>
        Public ReadOnly Property RoomsTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms' field-value validator.
        ''' </summary>
        Public ReadOnly Property RoomsFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms' record-control custom validator.
        ''' </summary>
        Public ReadOnly Property RoomsRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the rooms' plain custom validator.
        ''' </summary>
        Public ReadOnly Property RoomsCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms label, under "BathroomsLabel".
        ''' </summary>
        Public ReadOnly Property BathroomsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms text box, typed as FieldValueTextBox.
        ''' </summary>
        Public ReadOnly Property Bathrooms() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bathrooms"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms' required-field validator.
        ''' </summary>
        Public ReadOnly Property BathroomsRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms' max-length validator.
        ''' </summary>
        Public ReadOnly Property BathroomsTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms' field-value validator.
        ''' </summary>
        Public ReadOnly Property BathroomsFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms' record-control custom validator.
        ''' </summary>
        Public ReadOnly Property BathroomsRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bathrooms' plain custom validator.
        ''' </summary>
        Public ReadOnly Property BathroomsCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms label, under "BedroomsLabel".
        ''' </summary>
        Public ReadOnly Property BedroomsLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms text box.
        ''' </summary>
        Public ReadOnly Property Bedrooms() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bedrooms"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms' required-field validator.
        ''' </summary>
        Public ReadOnly Property BedroomsRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms' max-length validator.
        ''' </summary>
        Public ReadOnly Property BedroomsTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms' field-value validator.
        ''' </summary>
        Public ReadOnly Property BedroomsFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms' record-control custom validator.
        ''' </summary>
        Public ReadOnly Property BedroomsRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the bedrooms' plain custom validator.
        ''' </summary>
        Public ReadOnly Property BedroomsCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built label, under "YearBuiltLabel".
        ''' </summary>
        Public ReadOnly Property YearBuiltLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Year built is a text box with a max-length validator like the other text fields.
        ''' </summary>
        Public ReadOnly Property YearBuilt() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cast is to FieldValueTextBox, so the year is read from this control as text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built required-field validator.
        ''' </summary>
        Public ReadOnly Property YearBuiltRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built max-length validator, found as "YearBuilt" +
        ''' "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property YearBuiltTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built field-value validator.
        ''' </summary>
        Public ReadOnly Property YearBuiltFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built record-control custom validator.
        ''' </summary>
        Public ReadOnly Property YearBuiltRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the year built plain custom validator.
        ''' </summary>
        Public ReadOnly Property YearBuiltCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat label, under "HeatLabel".
        ''' </summary>
        Public ReadOnly Property HeatLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat text box, the last text-box field in this class.
        ''' </summary>
        Public ReadOnly Property Heat() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Heat"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat required-field validator. It is the last required-field validator
        ''' property in this class.
        ''' </summary>
        Public ReadOnly Property HeatRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat max-length validator. It is the last max-length validator property in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property HeatTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat field-value validator.
        ''' </summary>
        Public ReadOnly Property HeatFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat record-control custom validator.
        ''' </summary>
        Public ReadOnly Property HeatRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the heat plain custom validator, the last text-box group lookup.
        ''' </summary>
        Public ReadOnly Property HeatCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the pool label, under "PoolLabel". Check-box groups keep the label rule of the
        ''' text-box groups.
        ''' </summary>
        Public ReadOnly Property PoolLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The check-box fields start here, from Pool through Active. Each has only a field-value
        ''' validator and the two custom validators, with no required or max-length validator.
        ''' </summary>
        Public ReadOnly Property Pool() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The cast is to FieldValueCheckBox. A text box or drop-down under "Pool" would
                ' make this line throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pool"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the pool's field-value validator, the first of three in a check-box group.
        ''' </summary>
        Public ReadOnly Property PoolFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the pool's record-control custom validator.
        ''' </summary>
        Public ReadOnly Property PoolRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the pool's plain custom validator, the last of the three pool validators.
        ''' </summary>
        Public ReadOnly Property PoolCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the air conditioning label, under "AirConditioningLabel".
        ''' </summary>
        Public ReadOnly Property AirConditioningLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Air conditioning follows the check-box pattern: no required or max-length validator.
        ''' </summary>
        Public ReadOnly Property AirConditioning() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The lookup string is "AirConditioning", and each of its three validator IDs
                ' starts with it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioning"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the air conditioning field-value validator.
        ''' </summary>
        Public ReadOnly Property AirConditioningFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the air conditioning record-control custom validator.
        ''' </summary>
        Public ReadOnly Property AirConditioningRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the air conditioning plain custom validator.
        ''' </summary>
        Public ReadOnly Property AirConditioningCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the freezer label, under "FreezerLabel".
        ''' </summary>
        Public ReadOnly Property FreezerLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the freezer check box, typed as FieldValueCheckBox. This class has no
        ''' "FreezerRequiredFieldValidator" property.
        ''' </summary>
        Public ReadOnly Property Freezer() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Freezer"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the freezer field-value validator.
        ''' </summary>
        Public ReadOnly Property FreezerFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the freezer record-control custom validator.
        ''' </summary>
        Public ReadOnly Property FreezerRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the freezer plain custom validator.
        ''' </summary>
        Public ReadOnly Property FreezerCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the trash compactor label, under "CompactorTrashLabel"; the ID keeps that word
        ''' order.
        ''' </summary>
        Public ReadOnly Property CompactorTrashLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the compactor check box, found under "CompactorTrash".
        ''' </summary>
        Public ReadOnly Property CompactorTrash() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrash"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the compactor field-value validator.
        ''' </summary>
        Public ReadOnly Property CompactorTrashFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the compactor record-control custom validator.
        ''' </summary>
        Public ReadOnly Property CompactorTrashRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the compactor plain custom validator.
        ''' </summary>
        Public ReadOnly Property CompactorTrashCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the intercom label, under "IntercomLabel".
        ''' </summary>
        Public ReadOnly Property IntercomLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the intercom check box.
        ''' </summary>
        Public ReadOnly Property Intercom() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Intercom"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the intercom field-value validator.
        ''' </summary>
        Public ReadOnly Property IntercomFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the intercom record-control custom validator.
        ''' </summary>
        Public ReadOnly Property IntercomRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the intercom plain custom validator.
        ''' </summary>
        Public ReadOnly Property IntercomCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dishwasher label, under "DishwasherLabel".
        ''' </summary>
        Public ReadOnly Property DishwasherLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dishwasher check box, typed as FieldValueCheckBox.
        ''' </summary>
        Public ReadOnly Property Dishwasher() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dishwasher"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dishwasher field-value validator.
        ''' </summary>
        Public ReadOnly Property DishwasherFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dishwasher record-control custom validator.
        ''' </summary>
        Public ReadOnly Property DishwasherRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dishwasher plain custom validator.
        ''' </summary>
        Public ReadOnly Property DishwasherCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the microwave label, under "MicrowaveLabel".
        ''' </summary>
        Public ReadOnly Property MicrowaveLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the microwave check box.
        ''' </summary>
        Public ReadOnly Property Microwave() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Microwave"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the microwave field-value validator.
        ''' </summary>
        Public ReadOnly Property MicrowaveFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the microwave record-control custom validator.
        ''' </summary>
        Public ReadOnly Property MicrowaveRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the microwave plain custom validator.
        ''' </summary>
        Public ReadOnly Property MicrowaveCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the disposal label, under "DisposalLabel".
        ''' </summary>
        Public ReadOnly Property DisposalLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the disposal check box.
        ''' </summary>
        Public ReadOnly Property Disposal() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Disposal"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the disposal field-value validator.
        ''' </summary>
        Public ReadOnly Property DisposalFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the disposal record-control custom validator.
        ''' </summary>
        Public ReadOnly Property DisposalRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the disposal plain custom validator.
        ''' </summary>
        Public ReadOnly Property DisposalCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the oven-range label, under "OvenRangeLabel".
        ''' </summary>
        Public ReadOnly Property OvenRangeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the oven-range check box. The ID is the single joined word "OvenRange".
        ''' </summary>
        Public ReadOnly Property OvenRange() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRange"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the oven-range field-value validator.
        ''' </summary>
        Public ReadOnly Property OvenRangeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the oven-range record-control custom validator.
        ''' </summary>
        Public ReadOnly Property OvenRangeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the oven-range plain custom validator.
        ''' </summary>
        Public ReadOnly Property OvenRangeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dryer label, under "DryerLabel".
        ''' </summary>
        Public ReadOnly Property DryerLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dryer check box.
        ''' </summary>
        Public ReadOnly Property Dryer() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dryer"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dryer field-value validator.
        ''' </summary>
        Public ReadOnly Property DryerFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dryer record-control custom validator.
        ''' </summary>
        Public ReadOnly Property DryerRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the dryer plain custom validator.
        ''' </summary>
        Public ReadOnly Property DryerCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the refrigerator label, under "RefrigeratorLabel".
        ''' </summary>
        Public ReadOnly Property RefrigeratorLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the refrigerator check box.
        ''' </summary>
        Public ReadOnly Property Refrigerator() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Refrigerator"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the refrigerator field-value validator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the refrigerator record-control custom validator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the refrigerator plain custom validator.
        ''' </summary>
        Public ReadOnly Property RefrigeratorCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the fireplace label, under "FireplaceLabel".
        ''' </summary>
        Public ReadOnly Property FireplaceLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the fireplace check box.
        ''' </summary>
        Public ReadOnly Property Fireplace() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fireplace"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the fireplace field-value validator.
        ''' </summary>
        Public ReadOnly Property FireplaceFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the fireplace record-control custom validator.
        ''' </summary>
        Public ReadOnly Property FireplaceRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the fireplace plain custom validator.
        ''' </summary>
        Public ReadOnly Property FireplaceCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the storage room label, under "StorageRoomLabel".
        ''' </summary>
        Public ReadOnly Property StorageRoomLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the storage room check box.
        ''' </summary>
        Public ReadOnly Property StorageRoom() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoom"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the storage room field-value validator.
        ''' </summary>
        Public ReadOnly Property StorageRoomFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the storage room record-control custom validator.
        ''' </summary>
        Public ReadOnly Property StorageRoomRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the storage room plain custom validator.
        ''' </summary>
        Public ReadOnly Property StorageRoomCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the TV cable/dish label, under "TVCableDishLabel" with the same capitals as the
        ''' control.
        ''' </summary>
        Public ReadOnly Property TVCableDishLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The control ID TVCableDish keeps its capitals exactly as written, and every related
        ''' validator ID starts with the same prefix.
        ''' </summary>
        Public ReadOnly Property TVCableDish() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The string matches "TVCableDish" letter for letter. A differently capitalised
                ' string in markup or here breaks the pairing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDish"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the TV cable/dish field-value validator.
        ''' </summary>
        Public ReadOnly Property TVCableDishFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the TV cable/dish record-control custom validator.
        ''' </summary>
        Public ReadOnly Property TVCableDishRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the TV cable/dish plain custom validator.
        ''' </summary>
        Public ReadOnly Property TVCableDishCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer label, under "WasherLabel".
        ''' </summary>
        Public ReadOnly Property WasherLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer check box. "Washer" is also the start of every "WasherSoftener" ID,
        ''' so the two groups are told apart only by the rest of the string.
        ''' </summary>
        Public ReadOnly Property Washer() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Washer"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer field-value validator.
        ''' </summary>
        Public ReadOnly Property WasherFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer record-control custom validator.
        ''' </summary>
        Public ReadOnly Property WasherRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer plain custom validator.
        ''' </summary>
        Public ReadOnly Property WasherCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer softener label, under "WasherSoftenerLabel".
        ''' </summary>
        Public ReadOnly Property WasherSoftenerLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' WasherSoftener is a separate check box from Washer, with its own label and validators.
        ''' </summary>
        Public ReadOnly Property WasherSoftener() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The lookup uses the full "WasherSoftener". Shortening it to "Washer" returns the
                ' other check box, which has the same type and so would not throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftener"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer softener field-value validator.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer softener record-control custom validator.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the washer softener plain custom validator.
        ''' </summary>
        Public ReadOnly Property WasherSoftenerCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the active-status label, under "ActiveLabel".
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Active is the record's status check box. It uses the same three validators as the
        ''' feature check boxes.
        ''' </summary>
        Public ReadOnly Property Active() As Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The cast is to FieldValueCheckBox, the same type as the feature check boxes.
                ' Nothing in this class gives this box a different validator set.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), Global.BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' Returns the active-status field-value validator.
        ''' </summary>
        Public ReadOnly Property ActiveFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the active-status record-control custom validator.
        ''' </summary>
        Public ReadOnly Property ActiveRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the active-status plain custom validator, the last control lookup in this class.
        ''' </summary>
        Public ReadOnly Property ActiveCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        #End Region 

        #Region "Helper Properties"
        
        ''' <summary>
        ''' Returns the bound record typed as a PropertyRecord, or Nothing when GetRecordData
        ''' returns none. The readWrite flag is passed straight through, and the base class decides
        ''' what it changes. Callers must check for Nothing before using the result.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord
            ' The result is held as the IRecord interface first, so the empty case is handled
            ' before any cast to the concrete record type.
            Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
            ' This reference test runs before any cast, so the cast below is reached only with a
            ' record that is not Nothing.
            If rec Is Nothing Then
                ' No record yields Nothing here rather than an exception.
                Return Nothing
            End If
            ' A record of any type other than PropertyRecord throws InvalidCastException here. It
            ' is never silently turned into Nothing.
            Return CType(rec, ZaldaLin.Business.PropertyRecord)
        End Function
        
        ''' <summary>
        ''' This uses Shadows, not Overrides. Code that holds this control through a base-class
        ''' reference gets the base Page property, not this typed one.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Before the control is added to a page, MyBase.Page is Nothing, and so is this
                ' property. A hosting page that does not derive from BasePage makes this cast
                ' throw InvalidCastException.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

        #End Region
        
    End Class
    
#End Region

End Namespace

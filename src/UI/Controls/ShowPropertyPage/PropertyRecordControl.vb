Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports ZaldaLin.UI

Namespace UI.Controls.ShowPropertyPage

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' The {0} in the toolbox markup is replaced by the tag prefix registered for this assembly
    ''' when the control is dropped onto a page.
    ''' </summary>
    <ToolboxData("<{0}:PropertyRecordControl runat=server></{0}:PropertyRecordControl>")> _
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <PersistChildren(True)> _
    Public Class PropertyRecordControl
        Inherits BaseApplicationRecordControl
        
		''' <summary>
		''' Hook-ups run here, during construction. At that point the control has no parent and no
		''' Page, so nothing added to AddSpecialEventHookUps can rely on either.
		''' </summary>
		Public Sub New()
            ' Hook-ups run before this control has any children, so the hook-up method cannot use
            ' the field accessors below. Each of them searches a child tree that is still empty at
            ' this point.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This method is not Overridable, so the constructor always calls this version. A derived
        ''' class that declares a method of the same name hides it, but that method is not run from
        ''' this constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
		
#Region "Helper Properties"
        
        ''' <summary>
        ''' Each accessor below searches the child control tree by ID on every call and does not
        ''' cache the result. Code that reads the same control many times should keep it in a local.
        ''' Each is declared Shadows, so it hides any inherited member of the same name, and calls
        ''' through a base-typed reference reach the base member instead.
        ''' </summary>
        Public Shadows ReadOnly Property PropertyDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The ID string must match the control ID in the markup exactly. The control found
                ' must also be of the declared type, or CType throws an InvalidCastException.
                ' Renaming or retyping a control in the markup therefore means changing its
                ' accessor too.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor casts to the exact type named in its declaration. CType on a reference
        ''' succeeds only when the found control is that type or derives from it, so the markup
        ''' control with ID PropertyDialogTitle must be this Literal type or a subclass of it.
        ''' </summary>
        Public Shadows ReadOnly Property PropertyDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' If the search yields Nothing, CType passes Nothing through without throwing. A
                ' missing PropertyDialogTitle therefore shows up only later, as a
                ' NullReferenceException at the first member used on the result.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Caption accessors in this class end in Label and pair with a value accessor by ID.
        ''' DateLabel pairs with Date1, whose ID carries a trailing 1 that the caption ID does not,
        ''' so appending Label to the value ID does not give this caption.
        ''' </summary>
        Public Shadows ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The search compares this literal string, not the property name, so renaming the
                ' DateLabel property alone leaves the lookup unchanged, and renaming only the
                ' string leaves the property name pointing elsewhere.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string is Date1, matching the property name. A markup control given the ID
        ''' Date is not what this accessor asks for.
        ''' </summary>
        Public Shadows ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' DescriptionLabel and Description are found by separate searches, so either one can
        ''' resolve while the other does not. Code that sets the caption should not assume the value
        ''' control is present, or the reverse.
        ''' </summary>
        Public Shadows ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Description is a FieldValueLiteral, separate from the LongDescription text box further
        ''' down. A blind text replace of Description would also change DescriptionLabel and every
        ''' LongDescription lookup string, since all of them contain it.
        ''' </summary>
        Public Shadows ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' PropertyTypeIdLabel is the value ID plus the Label suffix, the pattern most caption
        ''' accessors here follow.
        ''' </summary>
        Public Shadows ReadOnly Property PropertyTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Despite the Id in its name, this accessor returns the FieldValueLiteral control, not an
        ''' identifier. Whatever that control shows is decided outside this class.
        ''' </summary>
        Public Shadows ReadOnly Property PropertyTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AddressLine1Label follows the caption pattern, but the address lines after it do not:
        ''' AddressLine2 and City have no accessor with the Label suffix.
        ''' </summary>
        Public Shadows ReadOnly Property AddressLine1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' AddressLine1 and AddressLine2 differ only in their last character. Both are
        ''' FieldValueLiteral, so if their lookup strings were swapped both casts would still
        ''' succeed and each accessor would quietly return the other line.
        ''' </summary>
        Public Shadows ReadOnly Property AddressLine1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' This caption is declared as a Label, unlike the Literal captions around it. Its markup
        ''' control must stay a Label for the cast to succeed.
        ''' </summary>
        Public Shadows ReadOnly Property Label1() As BaseClasses.Web.UI.WebControls.Label
            Get
                ' Label1 is a numbered ID rather than a descriptive one, so nothing in the string
                ' ties it to a field. The accessor returns the control carrying this ID, and a
                ' markup edit that reuses the ID changes what it returns.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label1"), BaseClasses.Web.UI.WebControls.Label)
            End Get
        End Property

        ''' <summary>
        ''' AddressLine2 has no Label-suffixed caption accessor. The Label-typed accessors Label1
        ''' and Label5 are declared next to it and to City, but nothing in this class links them by
        ''' ID.
        ''' </summary>
        Public Shadows ReadOnly Property AddressLine2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Label5 casts to Label, the same type as Label1 and Label. The Label-suffixed caption
        ''' accessors cast to Literal instead.
        ''' </summary>
        Public Shadows ReadOnly Property Label5() As BaseClasses.Web.UI.WebControls.Label
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label5"), BaseClasses.Web.UI.WebControls.Label)
            End Get
        End Property

        ''' <summary>
        ''' City here has no prefix. SellerCity and AgentCity below are separate controls whose IDs
        ''' end with it, so a blind replace of City would change all three lookups.
        ''' </summary>
        Public Shadows ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' This field is a FieldValueTextBox, not a FieldValueLiteral like the other descriptive
        ''' fields. Changing its markup type breaks this cast, and four validator accessors below
        ''' are tied to its ID prefix.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cast accepts a FieldValueTextBox or a subclass. If the markup holds a
                ' control of an unrelated type under this ID, the getter throws
                ' InvalidCastException rather than returning Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The validator accessors follow a naming rule: the field ID followed by the validator
        ''' kind. A field renamed in the markup needs the same rename in these lookup strings.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' RequiredFieldValidator is declared for LongDescription and for no other field in
                ' this class, so this is the only accessor here of that validator type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' TextBoxMaxLengthValidator likewise appears only in the LongDescription set. None of the
        ''' checkbox fields below has a length validator accessor.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' LongDescriptionFieldValueValidator is the first of many FieldValueValidator accessors.
        ''' Each flag below has its own, found by its own prefixed ID, and no two accessors share
        ''' one validator ID.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This ID and LongDescriptionCustomValidator below differ only by the RecordControl part
        ''' of the string. Dropping that part by mistake sends the search to the other validator.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' RecordControlCustomValidator and CustomValidator are distinct declared types.
                ' Each cast succeeds only if the found control is of the declared type or derives
                ' from it, so the two accessors cannot simply trade lookup strings.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' A caller that inspects every validator of LongDescription reaches five separate
        ''' accessors, and each one performs its own full search from this control.
        ''' </summary>
        Public Shadows ReadOnly Property LongDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' ListPriceLabel captions ListPrice. Currency, declared between them, has no caption
        ''' accessor of its own.
        ''' </summary>
        Public Shadows ReadOnly Property ListPriceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Currency and ListPrice are separate controls found by separate lookups. Nothing in this
        ''' class joins their values, so any display that combines them is done by the controls or
        ''' the markup.
        ''' </summary>
        Public Shadows ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor here, this returns the control, not the price. Reading the value
        ''' means going through the FieldValueLiteral's own members.
        ''' </summary>
        Public Shadows ReadOnly Property ListPrice() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPrice"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' RepairCosts has the same Literal caption and FieldValueLiteral value pairing as
        ''' ListPrice, but no currency accessor is declared beside it.
        ''' </summary>
        Public Shadows ReadOnly Property RepairCostsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property RepairCosts() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCosts"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' StyleLabel captions Style1. As with DateLabel and Date1, the value ID carries a trailing
        ''' 1 that the caption ID lacks.
        ''' </summary>
        Public Shadows ReadOnly Property StyleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StyleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Style1 is looked up by the exact string Style1. A control with the ID Style is not what
        ''' this accessor asks for.
        ''' </summary>
        Public Shadows ReadOnly Property Style1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SiteViewLabel and SiteView form an ordinary caption and value pair.
        ''' </summary>
        Public Shadows ReadOnly Property SiteViewLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' SiteView is cast to FieldValueLiteral, not to an image type. The FieldValueImage
        ''' accessors are the Image ones further down.
        ''' </summary>
        Public Shadows ReadOnly Property SiteView() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteView"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' YearBuiltLabel is found independently of YearBuilt, so a caption can render while its
        ''' value control is missing from the markup.
        ''' </summary>
        Public Shadows ReadOnly Property YearBuiltLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' YearBuilt returns the literal control. Nothing here parses its text as a number, so any
        ''' numeric use is up to the caller.
        ''' </summary>
        Public Shadows ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SquareFeet, Bathrooms, Rooms and Bedrooms are all FieldValueLiteral, so these casts do
        ''' not depend on the values being numeric.
        ''' </summary>
        Public Shadows ReadOnly Property SquareFeetLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SquareFeet() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeet"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' BathroomsLabel captions Bathrooms. The accessor pair carries no validators, unlike
        ''' LongDescription and the checkbox flags.
        ''' </summary>
        Public Shadows ReadOnly Property BathroomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property Bathrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bathrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' HeatLabel is a Literal caption like the others before the amenity flags.
        ''' </summary>
        Public Shadows ReadOnly Property HeatLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Heat is a FieldValueLiteral, whereas the amenity flags starting at Pool are
        ''' FieldValueCheckBox. Turning Heat into a checkbox in the markup would also mean changing
        ''' this cast type.
        ''' </summary>
        Public Shadows ReadOnly Property Heat() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Heat"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' RoomsLabel and Rooms are a plain pair. A case-sensitive replace of Rooms leaves Bedrooms
        ''' untouched, because that ID holds rooms only in lower case.
        ''' </summary>
        Public Shadows ReadOnly Property RoomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property Rooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Rooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' BedroomsLabel captions Bedrooms, the last of the room-count literals before
        ''' GarageTypeId.
        ''' </summary>
        Public Shadows ReadOnly Property BedroomsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property Bedrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bedrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' GarageTypeIdLabel captions GarageTypeId with the usual Label suffix.
        ''' </summary>
        Public Shadows ReadOnly Property GarageTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' GarageTypeId mirrors PropertyTypeId: its name ends in Id, but the accessor returns a
        ''' FieldValueLiteral control.
        ''' </summary>
        Public Shadows ReadOnly Property GarageTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' PoolLabel is a Literal caption found by its own search. It is not one of the four IDs
        ''' that make up the Pool checkbox set.
        ''' </summary>
        Public Shadows ReadOnly Property PoolLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each yes/no flag from here on has one FieldValueCheckBox and three validators, looked up
        ''' as Name, NameFieldValueValidator, NameRecordControlCustomValidator and
        ''' NameCustomValidator. A new flag added in the markup needs all four IDs to match this
        ''' pattern for its accessors to resolve.
        ''' </summary>
        Public Shadows ReadOnly Property Pool() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The cast accepts a FieldValueCheckBox or a subclass. If a control of an
                ' unrelated type sits under this ID, the getter throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pool"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' The validator accessors only return controls. Whether a validator runs, and what it
        ''' checks, is set on the controls themselves, not in this class.
        ''' </summary>
        Public Shadows ReadOnly Property PoolFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Each flag's validators are found by separate tree searches, so code that touches a
        ''' checkbox and its three validators performs four searches.
        ''' </summary>
        Public Shadows ReadOnly Property PoolRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' PoolCustomValidator completes the Pool set. A rename of Pool in the markup has to reach
        ''' all four lookup strings, or the accessors that were missed return whatever their old IDs
        ''' find.
        ''' </summary>
        Public Shadows ReadOnly Property PoolCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CompactorTrashLabel carries the caption and sits outside the checkbox set. The value and
        ''' its validators use the bare CompactorTrash prefix.
        ''' </summary>
        Public Shadows ReadOnly Property CompactorTrashLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CompactorTrash is cast to FieldValueCheckBox. If the markup replaces it with a different
        ''' control type under this ID, this getter throws instead of returning Nothing.
        ''' </summary>
        Public Shadows ReadOnly Property CompactorTrash() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrash"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property CompactorTrashFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The RecordControlCustomValidator and CustomValidator IDs for a flag differ only in the
        ''' RecordControl part. A lookup string missing that part finds the other validator, and the
        ''' cast may then fail.
        ''' </summary>
        Public Shadows ReadOnly Property CompactorTrashRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property CompactorTrashCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' OvenRangeLabel is the caption for the OvenRange flag.
        ''' </summary>
        Public Shadows ReadOnly Property OvenRangeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' OvenRange is a single flag ID, and its three validators are found under that same
        ''' OvenRange prefix.
        ''' </summary>
        Public Shadows ReadOnly Property OvenRange() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRange"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' OvenRangeFieldValueValidator is cast to FieldValueValidator, the same type used for
        ''' every flag's first validator.
        ''' </summary>
        Public Shadows ReadOnly Property OvenRangeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property OvenRangeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property OvenRangeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' AirConditioningLabel is the caption for the AirConditioning set.
        ''' </summary>
        Public Shadows ReadOnly Property AirConditioningLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' AirConditioning follows the same four-ID checkbox pattern. Its accessors share no state
        ''' with the other flags, so each flag can be renamed on its own.
        ''' </summary>
        Public Shadows ReadOnly Property AirConditioning() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioning"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property AirConditioningFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property AirConditioningRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' As with every flag, the CustomValidator accessor is declared last in its set, but
        ''' declaration order has no effect on which control is returned.
        ''' </summary>
        Public Shadows ReadOnly Property AirConditioningCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' DryerLabel and the Dryer set are independent of the Washer set further down. Neither ID
        ''' is contained in the other.
        ''' </summary>
        Public Shadows ReadOnly Property DryerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Dryer is one more FieldValueCheckBox. Its value and state live on that control, not in
        ''' this class.
        ''' </summary>
        Public Shadows ReadOnly Property Dryer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dryer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property DryerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DryerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DryerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' RefrigeratorLabel captions the Refrigerator flag.
        ''' </summary>
        Public Shadows ReadOnly Property RefrigeratorLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Refrigerator and Freezer are separate flags with separate validator sets. Neither ID
        ''' contains the other, so renaming one does not touch the other's lookups.
        ''' </summary>
        Public Shadows ReadOnly Property Refrigerator() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Refrigerator"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property RefrigeratorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property RefrigeratorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property RefrigeratorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' DishwasherLabel captions the Dishwasher flag.
        ''' </summary>
        Public Shadows ReadOnly Property DishwasherLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Dishwasher holds washer only in lower case. A case-sensitive replace of Washer leaves
        ''' these lookups alone, while a case-insensitive one would change all four Dishwasher IDs
        ''' and this caption.
        ''' </summary>
        Public Shadows ReadOnly Property Dishwasher() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dishwasher"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property DishwasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DishwasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DishwasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FireplaceLabel captions the Fireplace flag.
        ''' </summary>
        Public Shadows ReadOnly Property FireplaceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Fireplace uses the standard set of one checkbox and three validators, each looked up by
        ''' its full string.
        ''' </summary>
        Public Shadows ReadOnly Property Fireplace() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fireplace"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property FireplaceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property FireplaceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property FireplaceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' StorageRoomLabel captions the StorageRoom flag.
        ''' </summary>
        Public Shadows ReadOnly Property StorageRoomLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' StorageRoom ends in Room, not Rooms, so it does not collide with the Rooms literal
        ''' above, though a replace of Room would change both.
        ''' </summary>
        Public Shadows ReadOnly Property StorageRoom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property StorageRoomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property StorageRoomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property StorageRoomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' DisposalLabel captions the Disposal flag.
        ''' </summary>
        Public Shadows ReadOnly Property DisposalLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Disposal follows the same checkbox pattern. If its markup control is missing, CType
        ''' yields Nothing here and the failure appears at first use.
        ''' </summary>
        Public Shadows ReadOnly Property Disposal() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Disposal"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property DisposalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DisposalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property DisposalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FreezerLabel captions the Freezer flag.
        ''' </summary>
        Public Shadows ReadOnly Property FreezerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Freezer keeps its own three validator accessors, found by the Freezer prefix alone.
        ''' </summary>
        Public Shadows ReadOnly Property Freezer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Freezer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property FreezerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property FreezerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property FreezerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' TVCableDishLabel captions the TVCableDish flag.
        ''' </summary>
        Public Shadows ReadOnly Property TVCableDishLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TVCableDish must match the markup ID as spelled here, including the capital TV at the
        ''' start, in all four strings of its set.
        ''' </summary>
        Public Shadows ReadOnly Property TVCableDish() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDish"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property TVCableDishFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property TVCableDishRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property TVCableDishCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' IntercomLabel captions the Intercom flag.
        ''' </summary>
        Public Shadows ReadOnly Property IntercomLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Intercom is a FieldValueCheckBox, and its validators follow the usual three suffixes.
        ''' </summary>
        Public Shadows ReadOnly Property Intercom() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Intercom"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property IntercomFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property IntercomRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property IntercomCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' MicrowaveLabel captions the Microwave flag.
        ''' </summary>
        Public Shadows ReadOnly Property MicrowaveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Microwave follows the same four-ID pattern as the flags above it.
        ''' </summary>
        Public Shadows ReadOnly Property Microwave() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Microwave"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property MicrowaveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property MicrowaveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property MicrowaveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' WasherLabel captions the Washer flag.
        ''' </summary>
        Public Shadows ReadOnly Property WasherLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Every WasherSoftener ID begins with Washer, so a blind prefix replace meant for Washer
        ''' would also rewrite the WasherSoftener caption, checkbox and validator strings.
        ''' </summary>
        Public Shadows ReadOnly Property Washer() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Washer"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' WasherSoftenerLabel starts with WasherSoftener, the last amenity prefix before the
        ''' photos.
        ''' </summary>
        Public Shadows ReadOnly Property WasherSoftenerLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' WasherSoftener is a separate flag from Washer, with its own checkbox and three
        ''' validators under the longer prefix.
        ''' </summary>
        Public Shadows ReadOnly Property WasherSoftener() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftener"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherSoftenerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherSoftenerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property WasherSoftenerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The five photo accessors are all FieldValueImage. Their lookup strings, not the order
        ''' declared here, decide which markup control each one returns.
        ''' </summary>
        Public Shadows ReadOnly Property Image() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                ' Image is looked up by the bare string Image. The numbered photos use Image1 to
                ' Image4, so the bare ID must stay distinct from them in the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        Public Shadows ReadOnly Property Image3() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                ' A FieldValueImage accessor returns the image control itself. No URL or image
                ' content is handled in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image3"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        Public Shadows ReadOnly Property Image1() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                ' Image1 is declared after Image3, but each accessor is tied only to its string,
                ' so reordering these declarations changes nothing at run time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image1"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        Public Shadows ReadOnly Property Image4() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image4"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        Public Shadows ReadOnly Property Image2() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image2"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property

        ''' <summary>
        ''' A property named Label shares its name with a control type. That is one reason type
        ''' references in this class are written with the full namespace: inside the class, a bare
        ''' Label, Image or Page would bind to the property, not to the type.
        ''' </summary>
        Public Shadows ReadOnly Property Label() As BaseClasses.Web.UI.WebControls.Label
            Get
                ' The lookup string is the single word Label, the same as the suffix on the
                ' caption IDs, so searching the markup for that word finds many IDs besides this
                ' one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label"), BaseClasses.Web.UI.WebControls.Label)
            End Get
        End Property

        ''' <summary>
        ''' The seller and agent blocks use the same suffixes: Title, Address1, Address2, City,
        ''' State, Zip, Country, Telephone, Telephone2, Fax and Email, with WebPage on the agent
        ''' side only.
        ''' </summary>
        Public Shadows ReadOnly Property SellerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Seller and agent fields come in parallel pairs with matching suffixes. Each lookup
        ''' string must name the seller or agent control it stands for, because swapping them still
        ''' compiles and the cast still succeeds.
        ''' </summary>
        Public Shadows ReadOnly Property SellerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AgentTitleLabel is the agent counterpart of SellerTitleLabel, and its lookup string
        ''' differs only in the Agent prefix.
        ''' </summary>
        Public Shadows ReadOnly Property AgentTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerAddress1Label captions SellerAddress1. Seller and agent accessors alternate from
        ''' here until the city fields.
        ''' </summary>
        Public Shadows ReadOnly Property SellerAddress1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerAddress1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AgentAddress1Label is found independently of SellerAddress1Label. Each side's caption
        ''' can render while the other side's is missing.
        ''' </summary>
        Public Shadows ReadOnly Property AgentAddress1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentAddress1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Second address lines, cities and second telephone numbers have no caption accessor of
        ''' their own. Only the fields that carry a Label-suffixed ID have one.
        ''' </summary>
        Public Shadows ReadOnly Property SellerAddress2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' SellerAddress2 is a FieldValueLiteral found by the exact string SellerAddress2.
                ' Because the ID ends in 2, SellerAddress1 does not match it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AgentAddress2 completes the second-line pair. Seller and agent second lines are separate
        ''' controls.
        ''' </summary>
        Public Shadows ReadOnly Property AgentAddress2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerCity is followed by the seller State, Zip and Country, and AgentCity comes only
        ''' after the whole seller run, so the seller and agent alternation seen above stops here.
        ''' </summary>
        Public Shadows ReadOnly Property SellerCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerStateLabel captions SellerState, and SellerZipLabel and SellerCountryLabel follow
        ''' the same pattern below.
        ''' </summary>
        Public Shadows ReadOnly Property SellerStateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerZip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerCountry() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountry"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AgentCity starts the agent run of city, state, zip and country, mirroring the seller run
        ''' above it.
        ''' </summary>
        Public Shadows ReadOnly Property AgentCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentStateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentZip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentCountry() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountry"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerTelephoneLabel begins with SellerTelephone, as does SellerTelephone2, so a blind
        ''' replace of SellerTelephone edits three lookup strings. The same holds for
        ''' AgentTelephone.
        ''' </summary>
        Public Shadows ReadOnly Property SellerTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The trailing 2 is part of the ID, so SellerTelephone and SellerTelephone2 are two
        ''' controls found by two searches.
        ''' </summary>
        Public Shadows ReadOnly Property SellerTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerFaxLabel captions SellerFax. The seller and agent fax pairs follow the alternating
        ''' order again.
        ''' </summary>
        Public Shadows ReadOnly Property SellerFaxLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerFax() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFax"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentFaxLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentFax() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFax"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' SellerEmailLabel captions SellerEmail. The email value is a FieldValueLiteral like the
        ''' other contact fields.
        ''' </summary>
        Public Shadows ReadOnly Property SellerEmailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property SellerEmail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentEmailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public Shadows ReadOnly Property AgentEmail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' AgentWebPageLabel has no seller counterpart, and it is the only agent caption accessor
        ''' without a matching seller one.
        ''' </summary>
        Public Shadows ReadOnly Property AgentWebPageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The web page value is a FieldValueLiteral, like the other contact fields, so the cast
        ''' requires a literal control in the markup and not a link control.
        ''' </summary>
        Public Shadows ReadOnly Property AgentWebPage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' ActiveLabel is a Literal caption kept outside the four Active IDs, as the amenity
        ''' captions are.
        ''' </summary>
        Public Shadows ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Active uses the same four-control checkbox pattern as the amenity flags above. Its
        ''' validator IDs must keep the Active prefix.
        ''' </summary>
        Public Shadows ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public Shadows ReadOnly Property ActiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' ActiveFieldValueValidator is found by the Active prefix plus the usual suffix.
                ' Other IDs that begin with Active would be caught by a blind prefix replace.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property ActiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public Shadows ReadOnly Property ActiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Returns the loaded listing as a PropertyRecord, or Nothing when no record data is
        ''' present. The readWrite flag is passed to GetRecordData unchanged. If the record holds a
        ''' different IRecord type, the cast below throws an InvalidCastException rather than
        ''' returning Nothing.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord
            ' The record comes from the inherited GetRecordData. This method adds only the null
            ' check and the narrowing cast, so any loading behaviour or meaning of readWrite
            ' belongs to that call.
            Dim c As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' Is Nothing compares only the reference, so any record object that exists passes this
            ' check and goes on to the cast, whatever its contents.
            If c Is Nothing Then
                ' With no record there is nothing to convert, so callers must check for Nothing
                ' before reading any listing field.
                Return Nothing
            End If
            ' CType on a reference type does not convert one record class into another. It only
            ' succeeds when the object really is a PropertyRecord.
            Return CType(c, ZaldaLin.Business.PropertyRecord)
        End Function

        ''' <summary>
        ''' Shadows the inherited Page so callers get BasePage members without casting each time.
        ''' Code that reaches this control through a base-typed reference still gets the base Page,
        ''' not this one.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws an InvalidCastException if the hosting page does not derive from
                ' BasePage. If the control is not yet on a page, the result is Nothing, so reads
                ' made before the control is added to a page must allow for that.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace

' Represents one table row bound to a PropertyRecord, giving typed access both to the row's child
' controls and to its data. Each helper property finds a child whose ID string equals the
' property's own name, using a recursive search from this control, and casts the result to the
' expected web control type. The search runs again on every read; nothing is cached. GetRecord
' asks the base class for the bound record and narrows it to PropertyRecord, and Page narrows the
' hosting page to BasePage. Child lookups can only find controls that the markup has already
' added, which is not yet the case while the constructor runs.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region

  
Namespace UI.Controls.ShowPropertyGarageTypePage

#Region "Class PropertyTableControlRecordControl "

''' <summary>
''' PersistChildren(True) keeps nested markup as child controls, and those children are what every
''' lookup below searches. ToolboxData supplies the tag written when the control is dropped from the
''' toolbox, with {0} replaced by the registered tag prefix.
''' </summary>
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True), _
 ToolboxData("<{0}:PropertyTableControlRecordControl runat=server></{0}:PropertyTableControlRecordControl>")> _
Public Class PropertyTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Constructors"

    ''' <summary>
    ''' Runs the hook-up routine before the control has a parent or any children, so code added
    ''' there cannot rely on Page or on the child lookups below.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region "Event Handlers"

    ''' <summary>
    ''' Empty, but public and also called from the constructor. Handler wiring placed here would run
    ''' once at construction and once more for each explicit call, so handlers could end up attached
    ''' twice.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

  
#Region "Helper Properties"
  
    ''' <summary>
    ''' Each read searches the control tree again. A caller that needs the button several times in
    ''' one request should keep the returned reference in a local rather than read this property
    ''' repeatedly.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' CType throws an InvalidCastException if a control with this ID exists but is not an
            ' ImageButton; a Nothing lookup result passes through CType as Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property PropertyRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The ID string must match the markup ID exactly; renaming the property does not
            ' change which control is found, so both the property and the string have to be edited
            ' together.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed as TableControlRadioButton, so a markup control with this ID of any other type makes
    ''' the getter throw instead of returning Nothing.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' The fields from here down share one shape: the ID string equals the property name and the
    ''' result is cast to FieldValueLiteral. Adding a field therefore means adding a matching markup
    ''' control and a property following the same pattern.
    ''' </summary>
    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Description and LongDescription are separate literals with their own IDs; because the
    ''' property name alone decides the ID, two fields given the same name would find the same
    ''' control.
    ''' </summary>
    Public ReadOnly Property LongDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' The lookup ID is "Date1", digit included, so the markup control must carry exactly that ID.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Returns the literal control that displays the value, not the identifier itself; the value is
    ''' read through that control or through GetRecord.
    ''' </summary>
    Public ReadOnly Property PropertyTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' AddressLine1 and AddressLine2 belong to the property's own address, distinct from the seller
    ''' and agent address fields further down, which use Address1 and Address2 without the word
    ''' Line.
    ''' </summary>
    Public ReadOnly Property AddressLine1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AddressLine2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' A child lookup for the literal with ID "State"; it has nothing to do with any state storage
    ''' of the control.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Zip closes the property's own address block; the seller and agent blocks each have a
    ''' separate Zip lookup with its own ID.
    ''' </summary>
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' The seller fields from SellerID through SellerWebPage each search the tree separately, so
    ''' filling all of them for one row costs one full search per field.
    ''' </summary>
    Public ReadOnly Property SellerID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerAddress1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerAddress2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerZip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerCountry() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountry"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerFax() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFax"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' SellerEmail and SellerWebPage are typed as plain literals like the rest; these getters add
    ''' no link markup around the value.
    ''' </summary>
    Public ReadOnly Property SellerEmail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SellerWebPage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Agent fields mirror the seller fields with an Agent prefix in both the property name and the
    ''' ID string, so a lookup for an Agent field never matches the corresponding Seller control.
    ''' </summary>
    Public ReadOnly Property AgentID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentAddress1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentAddress2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentZip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentCountry() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountry"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentTelephone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentFax() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFax"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentEmail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AgentWebPage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Currency, ListPrice, RepairCosts and SalesPrice only locate their literal controls; any
    ''' formatting of amounts lies outside these getters.
    ''' </summary>
    Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ListPrice() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPrice"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RepairCosts() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCosts"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SalesPrice() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPrice"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' As with Date1, the digit is part of the ID "Style1" and must appear in the markup exactly
    ''' so.
    ''' </summary>
    Public ReadOnly Property Style1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Style1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SiteView() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteView"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' SquareFeet, Rooms, Bathrooms and Bedrooms each run their own search, and the getter never
    ''' converts the shown text to a number.
    ''' </summary>
    Public ReadOnly Property SquareFeet() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeet"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Rooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Rooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Bathrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bathrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Bedrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bedrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' YearBuilt is a literal like the others; no date or numeric parsing happens here.
    ''' </summary>
    Public ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' From Heat through WasherSoftener the properties cover amenity fields, each still a single
    ''' recursive lookup under its own ID.
    ''' </summary>
    Public ReadOnly Property Heat() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Heat"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Pool, like every amenity field, is typed as a literal rather than a check box, so a check
    ''' box carrying this ID in the markup would make the cast throw.
    ''' </summary>
    Public ReadOnly Property Pool() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pool"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AirConditioning() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioning"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CompactorTrash() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrash"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Dishwasher() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dishwasher"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Disposal() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Disposal"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Dryer() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Dryer"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Fireplace() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fireplace"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Freezer() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Freezer"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Intercom() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Intercom"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Microwave() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Microwave"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property OvenRange() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRange"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Refrigerator() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Refrigerator"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property StorageRoom() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoom"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property TVCableDish() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDish"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Washer() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Washer"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property WasherSoftener() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftener"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Last field lookup. As with every helper above, callers should test the result for Nothing
    ''' before use, since CType lets a Nothing lookup result through unchanged.
    ''' </summary>
    Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

  
#Region "Helper Functions"
  
    ''' <summary>
    ''' Returns the row's record typed as PropertyRecord. readWrite is passed unchanged to
    ''' GetRecordData, which decides how the record is obtained.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As PropertyRecord
        Dim recordData As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    
        ' Testing for Nothing first lets a row without a record yield Nothing instead of failing
        ' in the cast below.
        If recordData Is Nothing Then
            Return Nothing
        Else
            ' CType throws an InvalidCastException if the bound record is some other IRecord type,
            ' for example a garage type record.
            Return CType(recordData, PropertyRecord)
        End If
    End Function

#End Region

  
    ''' <summary>
    ''' Shadows hides the inherited Page so callers get a BasePage without casting; code holding
    ''' this control as a plain Control still sees the base Page property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' CType throws if the hosting page is not a BasePage, and yields Nothing before the
            ' control has been added to a page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


End Class

#End Region

End Namespace

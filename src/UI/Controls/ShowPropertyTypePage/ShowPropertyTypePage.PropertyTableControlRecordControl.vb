' Binds one row of a property table to its child web controls. Each read-only accessor looks up a
' child control by a fixed ID through MiscUtils.FindControlRecursively and returns it cast to the
' expected field or button class. GetRecord obtains the row's data from the inherited
' GetRecordData and casts it to a PropertyRecord. The class keeps no fields of its own, and every
' accessor read runs a fresh lookup, so each result matches the control tree at the moment of the
' call. The constructor calls an empty hook method, and Page re-exposes the hosting page as a
' BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils
Imports ZaldaLin.Business

Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.ComponentModel

#End Region

  
Namespace UI.Controls.ShowPropertyTypePage

#Region "Class PropertyTableControlRecordControl"

''' <summary>
''' The designer attribute lets a visual designer edit nested content, and PersistChildren(True)
''' makes that content persist as child elements rather than as properties. ToolboxData supplies the
''' tag inserted from the toolbox, with {0} replaced by the registered tag prefix; for a prefix of
''' cc1 the designer writes &lt;cc1:PropertyTableControlRecordControl
''' runat=server&gt;&lt;/cc1:PropertyTableControlRecordControl&gt;. Record handling such as
''' GetRecordData is inherited from BaseApplicationRecordControl.
''' </summary>
<DesignerAttribute("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), ToolboxData("<{0}:PropertyTableControlRecordControl runat=server></{0}:PropertyTableControlRecordControl>"), PersistChildren(True)> Public Class PropertyTableControlRecordControl 
  Inherits BaseApplicationRecordControl

#Region "Event Handler"

    ''' <summary>
    ''' Runs once per instance, before the control can be placed in a page's control tree, so
    ''' anything wired by AddSpecialEventHookUps is in place before any lifecycle event of this
    ''' control fires.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Attaches nothing at present, so construction adds no behaviour beyond the base class.
    ''' Because it is Public and also called from the constructor, a handler later added here would
    ''' be attached once per construction and again on every outside call, and the handler would
    ''' then run repeatedly for a single event.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
      
    End Sub

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Each accessor below follows one pattern: a lookup by ID through
    ''' MiscUtils.FindControlRecursively, then CType to the expected class. The lookup is repeated
    ''' on every read, so code that reads the same accessor many times in a loop repeats the work
    ''' each time; a local variable holds the result across reads. The ID string must match the ID
    ''' given in markup, so renaming a control in markup without changing the string here breaks the
    ''' lookup.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' Option Strict On forbids implicit narrowing, which is why CType is explicit. If the
            ' lookup returns Nothing, CType yields Nothing and the caller gets Nothing rather than
            ' an exception. If the lookup finds a control under this ID that is not this library's
            ' ImageButton, CType throws InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Same lookup as the edit button but keyed by a different ID, and the two results are
    ''' independent. If a row's markup has no control under this ID and the lookup yields Nothing,
    ''' this returns Nothing, so test the result before setting properties or attaching handlers.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed as TableControlRadioButton rather than a plain radio button. The CType therefore
    ''' throws InvalidCastException if markup declares this ID with any other control class,
    ''' including the standard ASP.NET RadioButton.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    
    ''' <summary>
    ''' From here to the end of the accessors, each one returns a FieldValueLiteral. The conversion
    ''' succeeds only for controls of that class or a class derived from it, so a markup control of
    ''' another class under one of these IDs throws on access.
    ''' </summary>
    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property LongDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    ''' <summary>
    ''' The ID is Date1, and the accessor name repeats it; the lookup string and the markup ID must
    ''' agree, so both change together.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    ''' <summary>
    ''' Like every accessor here, this returns the display control, not the field's value; the value
    ''' itself lives on the record that GetRecord returns.
    ''' </summary>
    Public ReadOnly Property GarageTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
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
    
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    ''' <summary>
    ''' The Seller accessors through SellerWebPage differ only in their ID strings. Each looks up
    ''' its own control, and none depends on another having been read first.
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
    ''' The Agent group mirrors the Seller group ID for ID with the prefix changed. Adding a field
    ''' to one group does not add it to the other; each needs its own markup control and accessor.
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
    ''' Currency, ListPrice, RepairCosts and SalesPrice are returned as display literals like the
    ''' rest. This class performs no formatting, parsing or arithmetic on them, so any change to how
    ''' prices appear is made elsewhere, not here.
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
    
    Public ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property Heat() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Heat"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    ''' <summary>
    ''' Pool and the feature fields after it, down to WasherSoftener, follow the same pattern. If
    ''' the lookup returns Nothing for a missing ID, the accessor returns Nothing, so removing a
    ''' feature column from the row markup also requires removing or guarding any code that
    ''' dereferences its accessor.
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
    ''' Last field accessor. Adding a column means adding a markup control with the new ID and an
    ''' accessor of the same shape here, with the same ID string and the expected control class in
    ''' the CType.
    ''' </summary>
    Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    
    ''' <summary>
    ''' Returns the row's data as a PropertyRecord. readWrite is passed unchanged to the inherited
    ''' GetRecordData, which decides how it is used; this method adds only the Nothing check and the
    ''' cast.
    ''' </summary>
    Public Function GetRecord(readWrite as Boolean) As ZaldaLin.Business.PropertyRecord
        ' Typed as the IRecord interface because that is the type the base method yields;
        ' conversion to the concrete record class happens only after the Nothing check.
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
        ' With no record available, Nothing is returned. Callers must test the result before
        ' reading fields, or they get a NullReferenceException.
        If rec Is Nothing Then
            Return Nothing
        End If

        ' Succeeds only when the record is a PropertyRecord or derives from it. A row that yields
        ' some other IRecord implementation throws InvalidCastException here rather than returning
        ' Nothing.
        Return CType(rec, ZaldaLin.Business.PropertyRecord)        
    End Function

    
    ''' <summary>
    ''' Shadows hides the inherited Page by name. Code holding a PropertyTableControlRecordControl
    ''' reference gets a BasePage, while code holding the same object through a base-class or
    ''' Control reference gets the inherited property and its plain Page type.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException if the hosting page is not a BasePage. Before the
            ' control is added to a page, MyBase.Page is Nothing, and so is the result.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region
    
End Namespace

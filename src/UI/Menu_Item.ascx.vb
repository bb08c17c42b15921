Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

Namespace UI
  Public Class Menu_Item
    Inherits BaseApplicationUserControl
    Implements IMenu_Item

    ''' <summary>
    ''' OnPreRender of the menu reads RedirectUrl from this button to decide whether the slot shows
    ''' and whether it is highlighted.
    ''' </summary>
    Protected _Button As BaseClasses.Web.UI.WebControls.LinkButton

    ''' <summary>
    ''' The property returns the field itself, so changes made through it act on the rendered
    ''' button.
    ''' </summary>
    <Bindable(True), Category("Behavior"), DefaultValue(""), NotifyParentProperty(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton Implements IMenu_Item.Button
      Get
        Return _Button
      End Get
    End Property

  End Class

End Namespace

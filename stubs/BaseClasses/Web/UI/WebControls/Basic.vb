' Stand-in for the data-bound control framework that ZaldaLin is written on: the plain controls. Each
' subclasses the System.Web control of its name; buttons raise application events, validators check
' the rules of the column that their field control shows.
Imports System.Web.UI
Imports BaseClasses.Utils

Namespace Web.UI.WebControls

    ''' <summary>What a button does: the event its CommandName names, raised when it is clicked.</summary>
    Friend Module ButtonEvents
        Friend Sub RaiseClick(ByVal button As Control, ByVal commandName As String, ByVal customEventName As String, ByVal redirectUrl As String, ByVal handler As ApplicationEventHandler)
            Dim eventType As ApplicationEventArgs.EventTypes = ApplicationEventArgs.EventTypes.None
            If Not String.IsNullOrEmpty(commandName) Then eventType = CType([Enum].Parse(GetType(ApplicationEventArgs.EventTypes), commandName, True), ApplicationEventArgs.EventTypes)
            If eventType = ApplicationEventArgs.EventTypes.None Then Return
            Dim args As New ApplicationEventArgs(eventType, button) With {.CustomEventName = customEventName, .RedirectUrl = redirectUrl}
            If handler IsNot Nothing Then handler(args)
            args.Raise()
        End Sub
    End Module

    Public Class LinkButton
        Inherits System.Web.UI.WebControls.LinkButton

        Public Property CustomEventName As String
        Public Property RedirectUrl As String
        Public Event ApplicationEvent As ApplicationEventHandler

        Public Sub New()
            CausesValidation = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseClick(Me, CommandName, CustomEventName, RedirectUrl, ApplicationEventEvent)
        End Sub
    End Class

    Public Class ImageButton
        Inherits System.Web.UI.WebControls.ImageButton

        Public Property CustomEventName As String
        Public Property RedirectUrl As String
        Public Event ApplicationEvent As ApplicationEventHandler

        Public Sub New()
            CausesValidation = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As System.Web.UI.ImageClickEventArgs)
            MyBase.OnClick(e)
            RaiseClick(Me, CommandName, CustomEventName, RedirectUrl, ApplicationEventEvent)
        End Sub
    End Class

    Public Class HyperLink
        Inherits System.Web.UI.WebControls.HyperLink
    End Class

    Public Class Image
        Inherits System.Web.UI.WebControls.Image
    End Class

    Public Class Label
        Inherits System.Web.UI.WebControls.Label
    End Class

    Public Class Literal
        Inherits System.Web.UI.WebControls.Literal
    End Class

    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox
    End Class

    Public Class DropDownList
        Inherits System.Web.UI.WebControls.DropDownList
    End Class

    Public Class RecordRepeater
        Inherits System.Web.UI.WebControls.Repeater
    End Class

    ''' <summary>The selection mark of a table row.</summary>
    Public Class TableControlRadioButton
        Inherits System.Web.UI.WebControls.RadioButton
    End Class

    ''' <summary>Keeps the page's scroll position across its postbacks.</summary>
    Public Class ScrollCoordinates
        Inherits Control

        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            MyBase.OnInit(e)
            Page.MaintainScrollPositionOnPostBack = True
        End Sub
    End Class

    ''' <summary>Holds the page's settings; it shows nothing.</summary>
    Public Class BasePageSettings
        Inherits Control
    End Class

    Public Class ValidationSummary
        Inherits System.Web.UI.WebControls.ValidationSummary

        Public Sub New()
            EnableClientScript = False
        End Sub
    End Class

    ''' <summary>The column and text of the field control a validator checks.</summary>
    Friend Module FieldValidation
        Friend Function FieldOf(ByVal validator As System.Web.UI.WebControls.BaseValidator) As IFieldInput
            Return TryCast(validator.NamingContainer.FindControl(validator.ControlToValidate), IFieldInput)
        End Function
    End Module

    ''' <summary>A value is there, where the column requires one.</summary>
    Public Class RequiredFieldValidator
        Inherits System.Web.UI.WebControls.RequiredFieldValidator

        Public Sub New()
            EnableClientScript = False
        End Sub

        Protected Overrides Function ControlPropertiesValid() As Boolean
            Return FieldOf(Me) IsNot Nothing OrElse MyBase.ControlPropertiesValid()
        End Function

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim field As IFieldInput = FieldOf(Me)
            If field Is Nothing Then Return MyBase.EvaluateIsValid()
            If ErrorMessage = "" Then ErrorMessage = field.Column.UIName & " is required."
            Return Not field.Column.IsRequired OrElse field.InputText.Trim() <> ""
        End Function
    End Class

    ''' <summary>A validator, on the server, of the text of a field control by its column's rules.</summary>
    Public MustInherit Class FieldRuleValidator
        Inherits System.Web.UI.WebControls.BaseValidator

        Public Sub New()
            EnableClientScript = False
        End Sub

        Protected Overrides Function ControlPropertiesValid() As Boolean
            Return FieldOf(Me) IsNot Nothing
        End Function
    End Class

    ''' <summary>The text is no longer than its column allows.</summary>
    Public Class TextBoxMaxLengthValidator
        Inherits FieldRuleValidator

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim field As IFieldInput = FieldOf(Me)
            If ErrorMessage = "" Then ErrorMessage = String.Format("{0} must be at most {1} characters.", field.Column.UIName, field.Column.Length)
            Return Not TypeOf field.Column Is Data.StringColumn OrElse field.Column.Length <= 0 OrElse field.InputText.Trim().Length <= field.Column.Length
        End Function
    End Class

    ''' <summary>The text is a value of its column's kind: a number, a date, an email address...</summary>
    Public Class FieldValueValidator
        Inherits FieldRuleValidator

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim field As IFieldInput = FieldOf(Me)
            Try
                field.Column.Parse(field.InputText)
                Return True
            Catch ex As FormatException
                ErrorMessage = ex.Message
                Return False
            End Try
        End Function
    End Class

    ''' <summary>The text is a whole number greater than zero.</summary>
    Public Class NumberValidator
        Inherits System.Web.UI.WebControls.BaseValidator

        Public Sub New()
            EnableClientScript = False
        End Sub

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim n As Integer
            Return Integer.TryParse(GetControlValidationValue(ControlToValidate), n) AndAlso n > 0
        End Function
    End Class

    Public Class CustomValidator
        Inherits System.Web.UI.WebControls.CustomValidator

        Public Sub New()
            EnableClientScript = False
        End Sub
    End Class

    Public Class RecordControlCustomValidator
        Inherits CustomValidator
    End Class

End Namespace

Option Strict On
Option Explicit On

Namespace UI
''' <summary>
''' The sign-in control that a sign-in page holds.
''' </summary>
Public Interface ISignIn_Control
End Interface
End Namespace

' Supplies the application title and a helper that returns "Unlimited" for any state passed in.
Imports DrariNoRateEngine
Public Class Quote_Strings
    Public Const APPNAME As String = "United of Norvinia Assured Quote"
    Friend Shared Function getTextUnlimited(ByVal s As Enums.State) As String
        Return "Unlimited"
    End Function
End Class

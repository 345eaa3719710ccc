' Stand-in for the outside Utility library (Utility.Method): number conversions.
Namespace Utility.Method

    Public Class NumberMethods

        Public Shared Function CInteger(ByVal value As Object) As Integer
            Return CInt(value)
        End Function

    End Class

End Namespace

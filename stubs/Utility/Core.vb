' Stand-in for the outside Utility library (Utility.Core): the outcome of a call.
Namespace Utility.Core

    Public Structure ReturnStructure
        Public Success As Boolean
        Public Message As String
    End Structure

End Namespace

''' <summary>
''' Hands the back-office the print format it names: the class of that name in this assembly's
''' namespace, such as "SybeRel".
''' </summary>
Public Class POFormatFactory

    Public Shared Function PlugFormat(ByVal FormatName As String) As Fennoren.Shopaid.Interfaces.IPOPrint
        Return Activator.CreateInstance(GetType(POFormatFactory).Assembly.GetType(GetType(POFormatFactory).Namespace & "." & FormatName, True))
    End Function

End Class

''' <summary>
''' Opens the dialog named on the command line: Form4 or Form5.
''' </summary>
Module Program
    Sub Main(args As String())
        Application.Run(If(args(0) = "Form5", New Discovery_TVO.Form5(), CType(New Discovery_TVO.Form4(), Form)))
    End Sub
End Module

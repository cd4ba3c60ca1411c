' A stand-in for My.Application.Info.WorkingSet, which Mono's Visual Basic run-time library
' answers with 0 because Mono's Environment.WorkingSet is always 0. fAbout shows it as the
' program's memory use, so this reads the working set of the program's own process instead.
' DorvoTix.vbproj compiles it into the program.
Namespace My

    Partial Friend Class MyApplication
        Public Shadows ReadOnly Property Info() As ProcessAssemblyInfo
            Get
                Return New ProcessAssemblyInfo(GetType(MyApplication).Assembly)
            End Get
        End Property
    End Class

    Friend Class ProcessAssemblyInfo
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo

        Public Sub New(ByVal currentAssembly As Global.System.Reflection.Assembly)
            MyBase.New(currentAssembly)
        End Sub

        Public Shadows ReadOnly Property WorkingSet() As Long
            Get
                Return Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace

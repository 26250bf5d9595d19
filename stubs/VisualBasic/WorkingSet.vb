' Stand-in (stubs/) for one member of Visual Basic's runtime, compiled into the browser: under Mono
' My.Application.Info.WorkingSet is always 0, so About would show no memory use. Info is the same
' assembly information as before, with the working set read from the process.
Namespace My

    Partial Friend Class MyApplication

        Public Shadows ReadOnly Property Info As WorkingSetInfo
            Get
                Return New WorkingSetInfo(If(Reflection.Assembly.GetEntryAssembly(), GetType(MyApplication).Assembly))
            End Get
        End Property
    End Class

    Friend Class WorkingSetInfo
        Inherits ApplicationServices.AssemblyInfo

        Public Sub New(ByVal currentAssembly As Reflection.Assembly)
            MyBase.New(currentAssembly)
        End Sub

        Public Shadows ReadOnly Property WorkingSet As Long
            Get
                Return Diagnostics.Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace

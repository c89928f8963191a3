' Stand-in for one member of Visual Basic's run-time library, compiled in off Windows only:
' under Mono, My.Application.Info.WorkingSet reads Environment.WorkingSet, which Mono leaves at 0.
' Here My.Application.Info answers WorkingSet from the process itself; all else is VB's own.
Namespace My
    Partial Friend Class MyApplication
        Public Shadows ReadOnly Property Info As ProcessAssemblyInfo
            Get
                Return New ProcessAssemblyInfo(GetType(MyApplication).Assembly)
            End Get
        End Property
    End Class

    Friend Class ProcessAssemblyInfo
        Inherits Microsoft.VisualBasic.ApplicationServices.AssemblyInfo

        Public Sub New(ByVal currentAssembly As Reflection.Assembly)
            MyBase.New(currentAssembly)
        End Sub

        Public Shadows ReadOnly Property WorkingSet As Long
            Get
                Return Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace

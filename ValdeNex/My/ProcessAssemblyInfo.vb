' Stand-in for Mono, which answers Environment.WorkingSet (read by My.Application.Info.WorkingSet)
' with 0. My.Application.Info is shadowed by an AssemblyInfo whose WorkingSet reads the process's
' own working set, so the About dialog shows the memory in use.
Namespace My

    Partial Friend Class MyApplication

        Private processInfo As ProcessAssemblyInfo

        Public Shadows ReadOnly Property Info() As ProcessAssemblyInfo
            Get
                If processInfo Is Nothing Then
                    processInfo = New ProcessAssemblyInfo(GetType(MyApplication).Assembly)
                End If
                Return processInfo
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
                Return Global.System.Diagnostics.Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace

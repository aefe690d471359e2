' Exposes the running assembly's metadata to the application through an AssemblyInfo built anew on
' each read of Info.
Partial Public Class Application

    <Global.System.Diagnostics.DebuggerHidden()>
    Friend ReadOnly Property Info() As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Get
            Return New Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(Global.System.Reflection.Assembly.GetExecutingAssembly())
        End Get
    End Property

End Class

' Renders the page as one literal block read from a shared string resource, registers the page's
' own .aspx file as a dependency, and turns on request validation before the base page handles
' each request.
Namespace ASP
    Partial Public Class pharmacystore_storetostoreitemissue_aspx
        Inherits Global.PharmacyStore_StoreToStoreItemIssue

        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        Public Sub New()
            ' The shared resource and dependency list are loaded only by the first instance; every
            ' later instance reuses them.
            If __stringResource Is Nothing Then
                __stringResource = ReadStringResource()
                __fileDependencies = GetWrappedFileDependencies(New String() {"~/PharmacyStore/StoreToStoreItemIssue.aspx"})
            End If
        End Sub

        Private Sub __BuildControlTree(ByVal __ctrl As pharmacystore_storetostoreitemissue_aspx)
            ' The literal covers 113 characters starting at offset 0 of the string resource.
            __ctrl.Controls.Add(CreateResourceBasedLiteralControl(0, 113, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' This has to run before the control tree is built, because the literal is read
            ' through this resource pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            ' Form, query string and cookie values are validated when they are read, not at this
            ' call.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1288095766
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace

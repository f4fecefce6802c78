Namespace stage
    
    Partial Public Class usaepayService
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function requestSignature(ByVal Token As ueSecurityToken, ByVal ScreenHeader As String, ByVal CompletionMessage As String) As <System.Xml.Serialization.SoapElementAttribute("requestSignatureReturn")> String
            ' The arguments go in the order of this method's parameters. Invoke gives back the
            ' reply's decoded return values, and this operation has only one of them.
            Dim results() As Object = Me.Invoke("requestSignature", New Object() {Token, ScreenHeader, CompletionMessage})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getSignatureStatus(ByVal Token As ueSecurityToken, ByVal RequestID As String) As <System.Xml.Serialization.SoapElementAttribute("getSignatureStatusReturn")> SignatureStatus
            ' RequestID is the id that an earlier requestSignature call returned. The reply is
            ' decoded into a SignatureStatus, so results(0) is cast back to that type.
            Dim results() As Object = Me.Invoke("getSignatureStatus", New Object() {Token, RequestID})
            Return CType(results(0),SignatureStatus)
        End Function
    End Class
End Namespace

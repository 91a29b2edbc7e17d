Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="asUploadFileOnServer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class asUploadFileOnServerRequest
        
        ''' <summary>
        ''' Order fixes element order in the wrapped SOAP body: file bytes first, then name.
        ''' Changing it changes the wire contract of asUploadFileOnServer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public asFileInBinaryFormat() As Byte
        
        ''' <summary>
        ''' The name is the second body element, after the bytes; without a DataType setting it goes
        ''' on the wire as a plain text element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public asFileName As String
        
        ''' <summary>
        ''' Builds an empty request whose two fields stay Nothing until they are assigned, so a
        ''' caller can fill them one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes both body values in wire order, bytes then name, and stores them with no check, so
        ''' either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String)
            MyBase.New
            ' Only the array reference is stored, so changes the caller makes to that array later
            ' also appear in this request.
            Me.asFileInBinaryFormat = asFileInBinaryFormat
            Me.asFileName = asFileName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="asUploadFileOnServerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class asUploadFileOnServerResponse
        
        ''' <summary>
        ''' The whole upload result comes back as one string inside the asUploadFileOnServerResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public asUploadFileOnServerResult As String
        
        ''' <summary>
        ''' Builds an empty response whose result string stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result string exactly as given, with no parsing, so any meaning inside the
        ''' string is left to the caller.
        ''' </summary>
        Public Sub New(ByVal asUploadFileOnServerResult As String)
            MyBase.New
            Me.asUploadFileOnServerResult = asUploadFileOnServerResult
        End Sub
    End Class
    
    Partial Public Class asUploadFileOnPMSCLOUDRequest
    End Class
    
    Partial Public Class asUploadFileOnPMSCLOUDResponse
    End Class
    
    Partial Public Class asUploadPartialFileOnPMSCLOUDRequest
    End Class
    
    Partial Public Class asUploadPartialFileOnPMSCLOUDResponse
    End Class
End Namespace

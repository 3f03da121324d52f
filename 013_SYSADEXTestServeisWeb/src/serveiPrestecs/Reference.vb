Option Strict On
Option Explicit On


Namespace serveiPrestecs
    
    ''' <summary>
    ''' Members travel as their names, not their integers, because EnumMemberAttribute sets no
    ''' Value; renaming a member breaks the exchange with the service, while the numbers matter only
    ''' inside this client. Name and Namespace must match the service's type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="eEstatPrestec", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Enum eEstatPrestec As Integer
        
        ''' <summary>
        ''' Zero is the default of an unset eEstatPrestec field, so a filter left unset is sent as
        ''' Tots.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Tots = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Finalitzats = 2
        
        ''' <summary>
        ''' A response carrying a value the service defines but this enum lacks fails to
        ''' deserialize, so the members must stay in step with the service.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents15dies = 3
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must match the endpoint's contract name in the config file, or no endpoint
    ''' is found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPrestecs.srvPrestecsSoap")>  _
    Public Interface srvPrestecsSoap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse
        
        ''' <summary>
        ''' Shares the Action of DonaPrestec, so the synchronous and Task versions are one operation
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltres(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse)
        
        ''' <summary>
        ''' Actualitza and ActualitzaPrestec are separate operations with distinct Actions; the
        ''' service dispatches by Action, not by method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function Actualitza(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function ActualitzaAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse)
    End Interface
    
End Namespace

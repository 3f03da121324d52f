' Defines a data-contract enum whose members serialize by name rather than by integer value, so
' both endpoints must share these exact member names.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="eEstatPrestec", [Namespace]:="http://tempuri.org/")>  _
Public Enum eEstatPrestec As Integer
    
    ''' <summary>
    ''' Members lacking EnumMemberAttribute would be left out of the contract and fail to serialize.
    ''' </summary>
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    Tots = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    Pendents = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    Finalitzats = 2
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    Pendents15dies = 3
End Enum

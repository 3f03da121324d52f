Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class erLanguage

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SYSADEX.Biblioteca.erLanguage", GetType(erLanguage).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Public Shared ReadOnly Property ErrorBBDD() As String
            Get
                Return ResourceManager.GetString("ErrorBBDD", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPComentaris() As String
            Get
                Return ResourceManager.GetString("frmFinPComentaris", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPData() As String
            Get
                Return ResourceManager.GetString("frmFinPData", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPDataEr() As String
            Get
                Return ResourceManager.GetString("frmFinPDataEr", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPrDataFi() As String
            Get
                Return ResourceManager.GetString("frmFinPrDataFi", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPrDataP() As String
            Get
                Return ResourceManager.GetString("frmFinPrDataP", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmFinPrestec() As String
            Get
                Return ResourceManager.GetString("frmFinPrestec", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersones() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersones", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesCognom() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesCognom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesEmail() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesEmail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesNif() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesNif", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesNom() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesNom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesSeleccio() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesSeleccio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmLlistaPersonesTelf() As String
            Get
                Return ResourceManager.GetString("frmLlistaPersonesTelf", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmRegBibAlta() As String
            Get
                Return ResourceManager.GetString("frmRegBibAlta", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmRegBibConsulta() As String
            Get
                Return ResourceManager.GetString("frmRegBibConsulta", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property frmRegBibEdi() As String
            Get
                Return ResourceManager.GetString("frmRegBibEdi", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblAceptar() As String
            Get
                Return ResourceManager.GetString("lblAceptar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblCancelar() As String
            Get
                Return ResourceManager.GetString("lblCancelar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property lblNetejar() As String
            Get
                Return ResourceManager.GetString("lblNetejar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginAnonim() As String
            Get
                Return ResourceManager.GetString("LoginAnonim", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginErr1() As String
            Get
                Return ResourceManager.GetString("LoginErr1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginErr2() As String
            Get
                Return ResourceManager.GetString("LoginErr2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginErr3() As String
            Get
                Return ResourceManager.GetString("LoginErr3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginErr4() As String
            Get
                Return ResourceManager.GetString("LoginErr4", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginNom() As String
            Get
                Return ResourceManager.GetString("LoginNom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginPWD() As String
            Get
                Return ResourceManager.GetString("LoginPWD", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LoginSYSADEX() As String
            Get
                Return ResourceManager.GetString("LoginSYSADEX", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property mainHelp() As String
            Get
                Return ResourceManager.GetString("mainHelp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MainLlibre() As String
            Get
                Return ResourceManager.GetString("MainLlibre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MainPersones() As String
            Get
                Return ResourceManager.GetString("MainPersones", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MainPrestecs() As String
            Get
                Return ResourceManager.GetString("MainPrestecs", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MainSortir() As String
            Get
                Return ResourceManager.GetString("MainSortir", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PdfError() As String
            Get
                Return ResourceManager.GetString("PdfError", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Sortir() As String
            Get
                Return ResourceManager.GetString("Sortir", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property spComprova() As String
            Get
                Return ResourceManager.GetString("spComprova", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property spComprova1() As String
            Get
                Return ResourceManager.GetString("spComprova1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property spComprovaFi() As String
            Get
                Return ResourceManager.GetString("spComprovaFi", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property spIni() As String
            Get
                Return ResourceManager.GetString("spIni", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property spOmplint() As String
            Get
                Return ResourceManager.GetString("spOmplint", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property TitolApp() As String
            Get
                Return ResourceManager.GetString("TitolApp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ursEditPersonaErr10() As String
            Get
                Return ResourceManager.GetString("ursEditPersonaErr10", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorDA() As String
            Get
                Return ResourceManager.GetString("usrBuscadorDA", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorDades() As String
            Get
                Return ResourceManager.GetString("usrBuscadorDades", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorDP() As String
            Get
                Return ResourceManager.GetString("usrBuscadorDP", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorEstat() As String
            Get
                Return ResourceManager.GetString("usrBuscadorEstat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorFin() As String
            Get
                Return ResourceManager.GetString("usrBuscadorFin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorP() As String
            Get
                Return ResourceManager.GetString("usrBuscadorP", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorP15() As String
            Get
                Return ResourceManager.GetString("usrBuscadorP15", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersonAdreca() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersonAdreca", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersonCognom() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersonCognom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersoncp() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersoncp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersonIdentificacio() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersonIdentificacio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersonNom() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersonNom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPersonTelf() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPersonTelf", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorPr() As String
            Get
                Return ResourceManager.GetString("usrBuscadorPr", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscadorT() As String
            Get
                Return ResourceManager.GetString("usrBuscadorT", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrBuscarLlibre() As String
            Get
                Return ResourceManager.GetString("usrBuscarLlibre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarLlibrelblBuscarLlibre() As String
            Get
                Return ResourceManager.GetString("UsrBuscarLlibrelblBuscarLlibre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarLlibrelblBuscarLlibreAvis() As String
            Get
                Return ResourceManager.GetString("UsrBuscarLlibrelblBuscarLlibreAvis", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarLlibrelblBuscarLlibreBusca() As String
            Get
                Return ResourceManager.GetString("UsrBuscarLlibrelblBuscarLlibreBusca", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarLlibrelblBuscarLlibreDades() As String
            Get
                Return ResourceManager.GetString("UsrBuscarLlibrelblBuscarLlibreDades", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarLlibrelblBuscarLlibreNoTrobat() As String
            Get
                Return ResourceManager.GetString("UsrBuscarLlibrelblBuscarLlibreNoTrobat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarPersonaBusca() As String
            Get
                Return ResourceManager.GetString("UsrBuscarPersonaBusca", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UsrBuscarPersonadades() As String
            Get
                Return ResourceManager.GetString("UsrBuscarPersonadades", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreAsterisc() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreAsterisc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreCognoms() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreCognoms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreDataEntrada() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreDataEntrada", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreDomini() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreDomini", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreISBN() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreISBN", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreISSN() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreISSN", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreLlibres() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreLlibres", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreLLoc() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreLLoc", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreNom() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreNom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreSD() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreSD", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreSignatura() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreSignatura", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreTema() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreTema", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreTipus() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreTipus", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreTitol() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreTitol", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesBuscarLlibreTots() As String
            Get
                Return ResourceManager.GetString("usrDadesBuscarLlibreTots", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrDadesPr() As String
            Get
                Return ResourceManager.GetString("usrDadesPr", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPerona() As String
            Get
                Return ResourceManager.GetString("usrEditPerona", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaAltres() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaAltres", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaDadesOp() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaDadesOp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaDocu() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaDocu", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaEMail() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaEMail", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr1() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr2() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr3() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr4() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr4", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr5() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr5", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr6() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr6", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr7() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr7", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr8() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr8", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaErr9() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaErr9", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaMotPas() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaMotPas", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaNif() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaNif", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrEditPersonaUsu() As String
            Get
                Return ResourceManager.GetString("usrEditPersonaUsu", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePedent() As String
            Get
                Return ResourceManager.GetString("usrLlibrePedent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePedentEditar() As String
            Get
                Return ResourceManager.GetString("usrLlibrePedentEditar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePrestecAvis() As String
            Get
                Return ResourceManager.GetString("usrLlibrePrestecAvis", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePrestecAvisEliminar() As String
            Get
                Return ResourceManager.GetString("usrLlibrePrestecAvisEliminar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePrestecConfirma() As String
            Get
                Return ResourceManager.GetString("usrLlibrePrestecConfirma", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePrestecErrorElimina() As String
            Get
                Return ResourceManager.GetString("usrLlibrePrestecErrorElimina", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibrePrestecOk() As String
            Get
                Return ResourceManager.GetString("usrLlibrePrestecOk", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresConsulta() As String
            Get
                Return ResourceManager.GetString("usrLlibresConsulta", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresEditar() As String
            Get
                Return ResourceManager.GetString("usrLlibresEditar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresEliminar() As String
            Get
                Return ResourceManager.GetString("usrLlibresEliminar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresNoEliminar() As String
            Get
                Return ResourceManager.GetString("usrLlibresNoEliminar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresNou() As String
            Get
                Return ResourceManager.GetString("usrLlibresNou", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrLlibresPrestar() As String
            Get
                Return ResourceManager.GetString("usrLlibresPrestar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPersonesNoespot() As String
            Get
                Return ResourceManager.GetString("usrPersonesNoespot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPersonesSegur() As String
            Get
                Return ResourceManager.GetString("usrPersonesSegur", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPersonesSeleccio() As String
            Get
                Return ResourceManager.GetString("usrPersonesSeleccio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestar() As String
            Get
                Return ResourceManager.GetString("usrPrestar", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarDades() As String
            Get
                Return ResourceManager.GetString("usrPrestarDades", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarEr1() As String
            Get
                Return ResourceManager.GetString("usrPrestarEr1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarEr2() As String
            Get
                Return ResourceManager.GetString("usrPrestarEr2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarEr3() As String
            Get
                Return ResourceManager.GetString("usrPrestarEr3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarEr4() As String
            Get
                Return ResourceManager.GetString("usrPrestarEr4", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr1() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr1", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr2() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr3() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr3", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr4() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr4", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr5() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr5", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr6() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr6", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr7() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr7", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr8() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr8", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestarErr9() As String
            Get
                Return ResourceManager.GetString("usrPrestarErr9", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestecEstat() As String
            Get
                Return ResourceManager.GetString("usrPrestecEstat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestecF() As String
            Get
                Return ResourceManager.GetString("usrPrestecF", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property usrPrestecP() As String
            Get
                Return ResourceManager.GetString("usrPrestecP", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

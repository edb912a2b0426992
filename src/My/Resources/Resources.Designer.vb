Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BraveNix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property strAbout() As String
            Get
                Return ResourceManager.GetString("strAbout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAboutMnu() As String
            Get
                Return ResourceManager.GetString("strAboutMnu", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strActivate() As String
            Get
                Return ResourceManager.GetString("strActivate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strActivated() As String
            Get
                Return ResourceManager.GetString("strActivated", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strActivateNow() As String
            Get
                Return ResourceManager.GetString("strActivateNow", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strActivetedMsg() As String
            Get
                Return ResourceManager.GetString("strActivetedMsg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAddFiles() As String
            Get
                Return ResourceManager.GetString("strAddFiles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAddFiles2() As String
            Get
                Return ResourceManager.GetString("strAddFiles2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAddMultipleOrSingle() As String
            Get
                Return ResourceManager.GetString("strAddMultipleOrSingle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAddPassword() As String
            Get
                Return ResourceManager.GetString("strAddPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAddPdfFiles() As String
            Get
                Return ResourceManager.GetString("strAddPdfFiles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAllowPrinting() As String
            Get
                Return ResourceManager.GetString("strAllowPrinting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strAllPassFields() As String
            Get
                Return ResourceManager.GetString("strAllPassFields", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strBrowse() As String
            Get
                Return ResourceManager.GetString("strBrowse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strBrowseAndRepared() As String
            Get
                Return ResourceManager.GetString("strBrowseAndRepared", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strCancel() As String
            Get
                Return ResourceManager.GetString("strCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strChooseAndProtect() As String
            Get
                Return ResourceManager.GetString("strChooseAndProtect", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strChoseLocation() As String
            Get
                Return ResourceManager.GetString("strChoseLocation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strCode() As String
            Get
                Return ResourceManager.GetString("strCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strConfirmPassword() As String
            Get
                Return ResourceManager.GetString("strConfirmPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strDragDropPpdfHere() As String
            Get
                Return ResourceManager.GetString("strDragDropPpdfHere", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strEnterGegistration() As String
            Get
                Return ResourceManager.GetString("strEnterGegistration", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strError() As String
            Get
                Return ResourceManager.GetString("strError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strErrorContact() As String
            Get
                Return ResourceManager.GetString("strErrorContact", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strErrorFile() As String
            Get
                Return ResourceManager.GetString("strErrorFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strErrorPropecting() As String
            Get
                Return ResourceManager.GetString("strErrorPropecting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strErrorProtecting() As String
            Get
                Return ResourceManager.GetString("strErrorProtecting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strErrorTechSupport() As String
            Get
                Return ResourceManager.GetString("strErrorTechSupport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strExample() As String
            Get
                Return ResourceManager.GetString("strExample", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strFile() As String
            Get
                Return ResourceManager.GetString("strFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strFileDoesntExist() As String
            Get
                Return ResourceManager.GetString("strFileDoesntExist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strHelpLink() As String
            Get
                Return ResourceManager.GetString("strHelpLink", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strHelpMnu() As String
            Get
                Return ResourceManager.GetString("strHelpMnu", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strHelpSubMnu() As String
            Get
                Return ResourceManager.GetString("strHelpSubMnu", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strIncorrectCode() As String
            Get
                Return ResourceManager.GetString("strIncorrectCode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strLacationOfPdf() As String
            Get
                Return ResourceManager.GetString("strLacationOfPdf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strLinkOrder() As String
            Get
                Return ResourceManager.GetString("strLinkOrder", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strLoadingPdf() As String
            Get
                Return ResourceManager.GetString("strLoadingPdf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strLongerEmail() As String
            Get
                Return ResourceManager.GetString("strLongerEmail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMenuError() As String
            Get
                Return ResourceManager.GetString("strMenuError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMerdgeAll() As String
            Get
                Return ResourceManager.GetString("strMerdgeAll", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMerdgeDocuments() As String
            Get
                Return ResourceManager.GetString("strMerdgeDocuments", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMoveDown() As String
            Get
                Return ResourceManager.GetString("strMoveDown", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMoveSelectedUp() As String
            Get
                Return ResourceManager.GetString("strMoveSelectedUp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMoveSlectedDown() As String
            Get
                Return ResourceManager.GetString("strMoveSlectedDown", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strMoveUp() As String
            Get
                Return ResourceManager.GetString("strMoveUp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strName() As String
            Get
                Return ResourceManager.GetString("strName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strNotTheSame() As String
            Get
                Return ResourceManager.GetString("strNotTheSame", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOK() As String
            Get
                Return ResourceManager.GetString("strOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOpenFile() As String
            Get
                Return ResourceManager.GetString("strOpenFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOpenPasswords() As String
            Get
                Return ResourceManager.GetString("strOpenPasswords", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOrderLink() As String
            Get
                Return ResourceManager.GetString("strOrderLink", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOwnerPassword() As String
            Get
                Return ResourceManager.GetString("strOwnerPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strOwnerPassword2() As String
            Get
                Return ResourceManager.GetString("strOwnerPassword2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPageCount() As String
            Get
                Return ResourceManager.GetString("strPageCount", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPassToOpen() As String
            Get
                Return ResourceManager.GetString("strPassToOpen", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordAdded() As String
            Get
                Return ResourceManager.GetString("strPasswordAdded", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordErrors() As String
            Get
                Return ResourceManager.GetString("strPasswordErrors", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordProtectedFile() As String
            Get
                Return ResourceManager.GetString("strPasswordProtectedFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordRemoved() As String
            Get
                Return ResourceManager.GetString("strPasswordRemoved", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordRequiered() As String
            Get
                Return ResourceManager.GetString("strPasswordRequiered", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordSecurity() As String
            Get
                Return ResourceManager.GetString("strPasswordSecurity", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordsNoMatch() As String
            Get
                Return ResourceManager.GetString("strPasswordsNoMatch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordToOpen() As String
            Get
                Return ResourceManager.GetString("strPasswordToOpen", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPasswordToOpenOrPrint() As String
            Get
                Return ResourceManager.GetString("strPasswordToOpenOrPrint", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPdfTrial() As String
            Get
                Return ResourceManager.GetString("strPdfTrial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strProcessingPDF() As String
            Get
                Return ResourceManager.GetString("strProcessingPDF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPurchase() As String
            Get
                Return ResourceManager.GetString("strPurchase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPurchaseAt() As String
            Get
                Return ResourceManager.GetString("strPurchaseAt", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPurchaseToUnlock() As String
            Get
                Return ResourceManager.GetString("strPurchaseToUnlock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strPurchuse() As String
            Get
                Return ResourceManager.GetString("strPurchuse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strReady() As String
            Get
                Return ResourceManager.GetString("strReady", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRegister() As String
            Get
                Return ResourceManager.GetString("strRegister", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRegisterNow() As String
            Get
                Return ResourceManager.GetString("strRegisterNow", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRegisterProduct() As String
            Get
                Return ResourceManager.GetString("strRegisterProduct", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRegistrationEnd() As String
            Get
                Return ResourceManager.GetString("strRegistrationEnd", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRemovePassword() As String
            Get
                Return ResourceManager.GetString("strRemovePassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRepairPdf() As String
            Get
                Return ResourceManager.GetString("strRepairPdf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRepare() As String
            Get
                Return ResourceManager.GetString("strRepare", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRepareIf() As String
            Get
                Return ResourceManager.GetString("strRepareIf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strRequirePassword() As String
            Get
                Return ResourceManager.GetString("strRequirePassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSaveFileDialog1Title() As String
            Get
                Return ResourceManager.GetString("strSaveFileDialog1Title", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSearch() As String
            Get
                Return ResourceManager.GetString("strSearch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSearchFile() As String
            Get
                Return ResourceManager.GetString("strSearchFile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSearchPdf() As String
            Get
                Return ResourceManager.GetString("strSearchPdf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSplit() As String
            Get
                Return ResourceManager.GetString("strSplit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSplitAll() As String
            Get
                Return ResourceManager.GetString("strSplitAll", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strStop() As String
            Get
                Return ResourceManager.GetString("strStop", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strStopProcessing() As String
            Get
                Return ResourceManager.GetString("strStopProcessing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSuccess() As String
            Get
                Return ResourceManager.GetString("strSuccess", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSuccessfully() As String
            Get
                Return ResourceManager.GetString("strSuccessfully", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strSuccessfullyRepair() As String
            Get
                Return ResourceManager.GetString("strSuccessfullyRepair", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strThankYou() As String
            Get
                Return ResourceManager.GetString("strThankYou", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strTitle() As String
            Get
                Return ResourceManager.GetString("strTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strTrail() As String
            Get
                Return ResourceManager.GetString("strTrail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strTrialEnded() As String
            Get
                Return ResourceManager.GetString("strTrialEnded", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strTrialEndedPurchase() As String
            Get
                Return ResourceManager.GetString("strTrialEndedPurchase", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strUserPassword() As String
            Get
                Return ResourceManager.GetString("strUserPassword", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property strWeAreSorry() As String
            Get
                Return ResourceManager.GetString("strWeAreSorry", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My.Resources

    '<summary>
    '  A strongly-typed resource class, for looking up localized strings, etc.
    '</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GarnoNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property


        Friend ReadOnly Property About_You() As String
            Get
                Return ResourceManager.GetString("About_You", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BeneficiaryAddressError() As String
            Get
                Return ResourceManager.GetString("BeneficiaryAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BeneficiaryErrorHdr() As String
            Get
                Return ResourceManager.GetString("BeneficiaryErrorHdr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BeneficiaryNameError() As String
            Get
                Return ResourceManager.GetString("BeneficiaryNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BeneficiaryPercentageError() As String
            Get
                Return ResourceManager.GetString("BeneficiaryPercentageError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Church31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Church31", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataCheckAddressError() As String
            Get
                Return ResourceManager.GetString("DataCheckAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckCityError() As String
            Get
                Return ResourceManager.GetString("DataCheckCityError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckCountryError() As String
            Get
                Return ResourceManager.GetString("DataCheckCountryError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckErrorHdr() As String
            Get
                Return ResourceManager.GetString("DataCheckErrorHdr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckNameError() As String
            Get
                Return ResourceManager.GetString("DataCheckNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryExecutorAddressError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryExecutorAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryExecutorNameError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryExecutorNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryExecutorOccupationError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryExecutorOccupationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryGuardianAddressError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryGuardianAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryGuardianNameError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryGuardianNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckPrimaryGuardianOccupationError() As String
            Get
                Return ResourceManager.GetString("DataCheckPrimaryGuardianOccupationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckRemainsDisposalError() As String
            Get
                Return ResourceManager.GetString("DataCheckRemainsDisposalError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryExecutorAddressError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryExecutorAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryExecutorNameError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryExecutorNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryExecutorOccupationError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryExecutorOccupationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryGuardianAddressError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryGuardianAddressError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryGuardianNameError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryGuardianNameError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckSecondaryGuardianOccupationError() As String
            Get
                Return ResourceManager.GetString("DataCheckSecondaryGuardianOccupationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckStateError() As String
            Get
                Return ResourceManager.GetString("DataCheckStateError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataCheckZipError() As String
            Get
                Return ResourceManager.GetString("DataCheckZipError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dnaHashCode() As String
            Get
                Return ResourceManager.GetString("dnaHashCode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property effectiveLine() As String
            Get
                Return ResourceManager.GetString("effectiveLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EstateResidue0Error() As String
            Get
                Return ResourceManager.GetString("EstateResidue0Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EstateResidue100ErrorMsg() As String
            Get
                Return ResourceManager.GetString("EstateResidue100ErrorMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EstateResidueAllocationMsg() As String
            Get
                Return ResourceManager.GetString("EstateResidueAllocationMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property estateResidueLine() As String
            Get
                Return ResourceManager.GetString("estateResidueLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExecutorGuidance() As String
            Get
                Return ResourceManager.GetString("ExecutorGuidance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property executorLine() As String
            Get
                Return ResourceManager.GetString("executorLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property generalGiftsLine() As String
            Get
                Return ResourceManager.GetString("generalGiftsLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GiftError() As String
            Get
                Return ResourceManager.GetString("GiftError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GuardianGuidance() As String
            Get
                Return ResourceManager.GetString("GuardianGuidance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property guardiansLine() As String
            Get
                Return ResourceManager.GetString("guardiansLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HdrEstateResidue() As String
            Get
                Return ResourceManager.GetString("HdrEstateResidue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Introduction() As String
            Get
                Return ResourceManager.GetString("Introduction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property myTestamentLine() As String
            Get
                Return ResourceManager.GetString("myTestamentLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProductKey() As String
            Get
                Return ResourceManager.GetString("ProductKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property remainsDisposalLine() As String
            Get
                Return ResourceManager.GetString("remainsDisposalLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RestrictionsMsg() As String
            Get
                Return ResourceManager.GetString("RestrictionsMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property revokeLine() As String
            Get
                Return ResourceManager.GetString("revokeLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RKFirstRun() As String
            Get
                Return ResourceManager.GetString("RKFirstRun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RKSoftware() As String
            Get
                Return ResourceManager.GetString("RKSoftware", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property simultaneousDeathLIne() As String
            Get
                Return ResourceManager.GetString("simultaneousDeathLIne", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property specificGiftsLine() As String
            Get
                Return ResourceManager.GetString("specificGiftsLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SupportMsg() As String
            Get
                Return ResourceManager.GetString("SupportMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAddEstate() As String
            Get
                Return ResourceManager.GetString("TTAddEstate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAddGift() As String
            Get
                Return ResourceManager.GetString("TTAddGift", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAddress() As String
            Get
                Return ResourceManager.GetString("TTAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAge() As String
            Get
                Return ResourceManager.GetString("TTAge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAnatomical() As String
            Get
                Return ResourceManager.GetString("TTAnatomical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAnyOrgans() As String
            Get
                Return ResourceManager.GetString("TTAnyOrgans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTBeneficiaryAddress() As String
            Get
                Return ResourceManager.GetString("TTBeneficiaryAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTBeneficiaryName() As String
            Get
                Return ResourceManager.GetString("TTBeneficiaryName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCity() As String
            Get
                Return ResourceManager.GetString("TTCity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTClearFields() As String
            Get
                Return ResourceManager.GetString("TTClearFields", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTClearForm() As String
            Get
                Return ResourceManager.GetString("TTClearForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCountry() As String
            Get
                Return ResourceManager.GetString("TTCountry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCreateWill() As String
            Get
                Return ResourceManager.GetString("TTCreateWill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCremation() As String
            Get
                Return ResourceManager.GetString("TTCremation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTFullName() As String
            Get
                Return ResourceManager.GetString("TTFullName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTGift() As String
            Get
                Return ResourceManager.GetString("TTGift", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTInterment() As String
            Get
                Return ResourceManager.GetString("TTInterment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTList() As String
            Get
                Return ResourceManager.GetString("TTList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTOpenWill() As String
            Get
                Return ResourceManager.GetString("TTOpenWill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTOrgan() As String
            Get
                Return ResourceManager.GetString("TTOrgan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTOtherWishes() As String
            Get
                Return ResourceManager.GetString("TTOtherWishes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPageHelp() As String
            Get
                Return ResourceManager.GetString("TTPageHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPercentage() As String
            Get
                Return ResourceManager.GetString("TTPercentage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPersonAddress() As String
            Get
                Return ResourceManager.GetString("TTPersonAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPersonName() As String
            Get
                Return ResourceManager.GetString("TTPersonName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPersonOccupation() As String
            Get
                Return ResourceManager.GetString("TTPersonOccupation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPrintWill() As String
            Get
                Return ResourceManager.GetString("TTPrintWill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTSaveWill() As String
            Get
                Return ResourceManager.GetString("TTSaveWill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTSimultaneousDeath() As String
            Get
                Return ResourceManager.GetString("TTSimultaneousDeath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTState() As String
            Get
                Return ResourceManager.GetString("TTState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTTestament() As String
            Get
                Return ResourceManager.GetString("TTTestament", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTZip() As String
            Get
                Return ResourceManager.GetString("TTZip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillAnatomicalUse() As String
            Get
                Return ResourceManager.GetString("WillAnatomicalUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillAnyOrgans() As String
            Get
                Return ResourceManager.GetString("WillAnyOrgans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillAttestation() As String
            Get
                Return ResourceManager.GetString("WillAttestation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillBeneDie1() As String
            Get
                Return ResourceManager.GetString("WillBeneDie1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillBeneDie2() As String
            Get
                Return ResourceManager.GetString("WillBeneDie2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillBodyDisposal() As String
            Get
                Return ResourceManager.GetString("WillBodyDisposal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillCremation() As String
            Get
                Return ResourceManager.GetString("WillCremation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillGeneral() As String
            Get
                Return ResourceManager.GetString("WillGeneral", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillInheritance() As String
            Get
                Return ResourceManager.GetString("WillInheritance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillInterment() As String
            Get
                Return ResourceManager.GetString("WillInterment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillLastWill() As String
            Get
                Return ResourceManager.GetString("WillLastWill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillLastWill2() As String
            Get
                Return ResourceManager.GetString("WillLastWill2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillLastWillTestament() As String
            Get
                Return ResourceManager.GetString("WillLastWillTestament", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillLineBreak() As String
            Get
                Return ResourceManager.GetString("WillLineBreak", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillNoGeneral() As String
            Get
                Return ResourceManager.GetString("WillNoGeneral", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillNoMinors() As String
            Get
                Return ResourceManager.GetString("WillNoMinors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillNoRestrictions() As String
            Get
                Return ResourceManager.GetString("WillNoRestrictions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillNoSpecific() As String
            Get
                Return ResourceManager.GetString("WillNoSpecific", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillNoTestament() As String
            Get
                Return ResourceManager.GetString("WillNoTestament", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillOtherWishes() As String
            Get
                Return ResourceManager.GetString("WillOtherWishes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillPrimExec() As String
            Get
                Return ResourceManager.GetString("WillPrimExec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillPrimGuard() As String
            Get
                Return ResourceManager.GetString("WillPrimGuard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillResidue() As String
            Get
                Return ResourceManager.GetString("WillResidue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillRevoke() As String
            Get
                Return ResourceManager.GetString("WillRevoke", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillSecExec() As String
            Get
                Return ResourceManager.GetString("WillSecExec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillSecGuard() As String
            Get
                Return ResourceManager.GetString("WillSecGuard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillSignature() As String
            Get
                Return ResourceManager.GetString("WillSignature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillSpecific() As String
            Get
                Return ResourceManager.GetString("WillSpecific", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillTestatorSig() As String
            Get
                Return ResourceManager.GetString("WillTestatorSig", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillTestatorSig2() As String
            Get
                Return ResourceManager.GetString("WillTestatorSig2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillTransplantation() As String
            Get
                Return ResourceManager.GetString("WillTransplantation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitness1() As String
            Get
                Return ResourceManager.GetString("WillWitness1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitness2() As String
            Get
                Return ResourceManager.GetString("WillWitness2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitnessAddress() As String
            Get
                Return ResourceManager.GetString("WillWitnessAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitnessName() As String
            Get
                Return ResourceManager.GetString("WillWitnessName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitnessOccupation() As String
            Get
                Return ResourceManager.GetString("WillWitnessOccupation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillWitnessSignature() As String
            Get
                Return ResourceManager.GetString("WillWitnessSignature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property witnessesLine() As String
            Get
                Return ResourceManager.GetString("witnessesLine", resourceCulture)
            End Get
        End Property

    End Module

End Namespace

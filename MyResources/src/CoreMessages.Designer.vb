Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class CoreMessages

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EwECore.CoreMessages", GetType(CoreMessages).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property ADAPTER_BIOMASSFORCING_SCALAR_TEXT() As String
            Get
                Return ResourceManager.GetString("ADAPTER_BIOMASSFORCING_SCALAR_TEXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ADAPTER_RELATIVE_SCALAR_TEXT() As String
            Get
                Return ResourceManager.GetString("ADAPTER_RELATIVE_SCALAR_TEXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ADVECTION_ERROR() As String
            Get
                Return ResourceManager.GetString("ADVECTION_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AREA_RANGE() As String
            Get
                Return ResourceManager.GetString("AREA_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B_MISSING_GROUP() As String
            Get
                Return ResourceManager.GetString("B_MISSING_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIOACCUM_RANGE() As String
            Get
                Return ResourceManager.GetString("BIOACCUM_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIOMASS_RANGE() As String
            Get
                Return ResourceManager.GetString("BIOMASS_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIOMASSAREA_RANGE() As String
            Get
                Return ResourceManager.GetString("BIOMASSAREA_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPUTATION_ALREADY_RUNNING() As String
            Get
                Return ResourceManager.GetString("COMPUTATION_ALREADY_RUNNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CORE_INIT_CRITICAL_GENERIC() As String
            Get
                Return ResourceManager.GetString("CORE_INIT_CRITICAL_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CORE_INIT_CRITICAL_VALIDATORS() As String
            Get
                Return ResourceManager.GetString("CORE_INIT_CRITICAL_VALIDATORS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATA_INVALID() As String
            Get
                Return ResourceManager.GetString("DATA_INVALID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATA_VALID() As String
            Get
                Return ResourceManager.GetString("DATA_VALID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATA_VALIDATION() As String
            Get
                Return ResourceManager.GetString("DATA_VALIDATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASE_BACKUP_FAILED() As String
            Get
                Return ResourceManager.GetString("DATABASE_BACKUP_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASE_BACKUP_PROMPT() As String
            Get
                Return ResourceManager.GetString("DATABASE_BACKUP_PROMPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASE_BACKUP_SUCCESS() As String
            Get
                Return ResourceManager.GetString("DATABASE_BACKUP_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASE_UPDATE_FAILED() As String
            Get
                Return ResourceManager.GetString("DATABASE_UPDATE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DATABASE_UPDATE_FAILED_DETAIL() As String
            Get
                Return ResourceManager.GetString("DATABASE_UPDATE_FAILED_DETAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DETIMP_RANGE() As String
            Get
                Return ResourceManager.GetString("DETIMP_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_MISSING() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_NOT_SUM_ONE() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_NOT_SUM_ONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_PROMPT_CORRECTTO15PERC() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_PROMPT_CORRECTTO15PERC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_PROMPT_MISSING() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_PROMPT_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_PROMPT_SUMTOONE() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_PROMPT_SUMTOONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_RANGE() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_SUMTOONE_PRED() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_SUMTOONE_PRED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIETCOMP_VALIDATION_ERROR() As String
            Get
                Return ResourceManager.GetString("DIETCOMP_VALIDATION_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLLFACTORY_FILENOTFOUND() As String
            Get
                Return ResourceManager.GetString("DLLFACTORY_FILENOTFOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLLFACTORY_LOAD_ERROR() As String
            Get
                Return ResourceManager.GetString("DLLFACTORY_LOAD_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DLLFACTORY_TYPE_NOT_FOUND() As String
            Get
                Return ResourceManager.GetString("DLLFACTORY_TYPE_NOT_FOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_DIETCOMP_NOTSUMTOONE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_DIETCOMP_NOTSUMTOONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_DIETCOMP_NOTSUMTOONE_GENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_DIETCOMP_NOTSUMTOONE_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ERROR_NOMODEL() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ERROR_NOMODEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ESTIMATED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ESTIMATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ESTIMATED_BA() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ESTIMATED_BA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ESTIMATED_EE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ESTIMATED_EE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ESTIMATED_EMIGRATION() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ESTIMATED_EMIGRATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_ESTIMATED_IMMIGRATION() As String
            Get
                Return ResourceManager.GetString("ECOPATH_ESTIMATED_IMMIGRATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_GS_WARNING() As String
            Get
                Return ResourceManager.GetString("ECOPATH_GS_WARNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_DFLARGERTHANONE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_DFLARGERTHANONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_DFLARGERTHANONE_GROUP() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_DFLARGERTHANONE_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_DIETIMPORTONLY() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_DIETIMPORTONLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_DIETIMPORTONLY_GROUP() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_DIETIMPORTONLY_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_EE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_EE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_EE_GENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_EE_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_INSUFFICIENTDATA() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_INSUFFICIENTDATA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_MISSING_B_QB() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_MISSING_B_QB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_MISSINGDISCARDFATE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_MISSINGDISCARDFATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_MISSINGDISCARDFATE_FLEET() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_MISSINGDISCARDFATE_FLEET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_PB0() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_PB0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_PB0_GENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_PB0_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_QB0() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_QB0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_QB0_GENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_QB0_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_RESPLARGERTHANDETIMP() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_RESPLARGERTHANDETIMP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_INVALIDMODEL_RESPLARGERTHANDETIMP_GROUP() As String
            Get
                Return ResourceManager.GetString("ECOPATH_INVALIDMODEL_RESPLARGERTHANDETIMP_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_LOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_LOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_LOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOPATH_LOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_LOADED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_LOADED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_MISSINGPARAM_CATCH_GENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_MISSINGPARAM_CATCH_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_MISSINGPARAM_DISCARD() As String
            Get
                Return ResourceManager.GetString("ECOPATH_MISSINGPARAM_DISCARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_MISSINGPARAM_LANDING() As String
            Get
                Return ResourceManager.GetString("ECOPATH_MISSINGPARAM_LANDING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_MODEL_UPDATE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_MODEL_UPDATE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_MODEL_UPDATE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOPATH_MODEL_UPDATE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_NEGATIVE_RESPIR_WARNING() As String
            Get
                Return ResourceManager.GetString("ECOPATH_NEGATIVE_RESPIR_WARNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_B() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_B", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_B_FISHERIY() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_B_FISHERIY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_B0_FISHERY() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_B0_FISHERY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_EE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_EE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_EE_BA() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_EE_BA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_MANYMISSING() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_MANYMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_MISSINGGENERIC() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_MISSINGGENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_NOTUNIQUE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_NOTUNIQUE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_PB() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_PB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_PRODxEE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_PRODxEE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PARAMESTIMATION_FAILED_QB() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PARAMESTIMATION_FAILED_QB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PREDMORT_CANN() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PREDMORT_CANN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PROMPT_ENTER_B_BEFORE_PROCEEDING() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PROMPT_ENTER_B_BEFORE_PROCEEDING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PROMPT_ESTIMATE_BA_FOR_B_PB_EE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PROMPT_ESTIMATE_BA_FOR_B_PB_EE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PROMPT_ESTIMATE_BA_FOR_B_PB_QB_EE() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PROMPT_ESTIMATE_BA_FOR_B_PB_QB_EE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_PROMPT_ESTIMATE_NETMIGRATION() As String
            Get
                Return ResourceManager.GetString("ECOPATH_PROMPT_ESTIMATE_NETMIGRATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_RESULTS_SAVED_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_RESULTS_SAVED_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_RESULTS_SAVED_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOPATH_RESULTS_SAVED_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_RUN_ERROR() As String
            Get
                Return ResourceManager.GetString("ECOPATH_RUN_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_RUN_ERROR_EXCEPTION() As String
            Get
                Return ResourceManager.GetString("ECOPATH_RUN_ERROR_EXCEPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_RUN_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOPATH_RUN_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_SAVETO_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOPATH_SAVETO_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOPATH_SAVETO_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOPATH_SAVETO_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSEED_RESULTS_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSEED_RESULTS_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSEED_RESULTS_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSEED_RESULTS_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_ERROR_FEEDARENA() As String
            Get
                Return ResourceManager.GetString("ECOSIM_ERROR_FEEDARENA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_LOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSIM_LOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_LOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSIM_LOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_RESULTS_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSIM_RESULTS_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_RESULTS_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSIM_RESULTS_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_RUN_ERROR_MISSINGPREDATION() As String
            Get
                Return ResourceManager.GetString("ECOSIM_RUN_ERROR_MISSINGPREDATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSIM_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSIM_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSIM_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_EXPORT_ASCII_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_EXPORT_ASCII_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_EXPORT_CSV_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_EXPORT_CSV_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_EXPORT_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_EXPORT_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_GENERIC_ERROR() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_GENERIC_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_HABCAP_COMPUTE_ERROR() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_HABCAP_COMPUTE_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_INIT_ERROR() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_INIT_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_LOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_LOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_LOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_LOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_LOWHABITAT_CAP() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_LOWHABITAT_CAP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_LOWHABITAT_CAP_GROUP() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_LOWHABITAT_CAP_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_NO_SIM_SCENARIO() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_NO_SIM_SCENARIO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_NO_SPACE_SCENARIO() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_NO_SPACE_SCENARIO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_OUT_OF_MEMORY() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_OUT_OF_MEMORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_RUN_COMPLETED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_RUN_COMPLETED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_RUN_ERROR() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_RUN_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_RUNNING() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_RUNNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_SAVE_SUCCES() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_SAVE_SUCCES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_SAVEMAP_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_SAVEMAP_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOSPACE_SIM_INIT_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOSPACE_SIM_INIT_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOTRACER_LOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOTRACER_LOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOTRACER_LOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("ECOTRACER_LOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOTRACER_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("ECOTRACER_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOTRACER_SAVE_PROMPT() As String
            Get
                Return ResourceManager.GetString("ECOTRACER_SAVE_PROMPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ECOTRACER_SAVE_SUCCES() As String
            Get
                Return ResourceManager.GetString("ECOTRACER_SAVE_SUCCES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EE_CLEARED() As String
            Get
                Return ResourceManager.GetString("EE_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EE_RANGE() As String
            Get
                Return ResourceManager.GetString("EE_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ABORTED() As String
            Get
                Return ResourceManager.GetString("F2TS_ABORTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ERROR() As String
            Get
                Return ResourceManager.GetString("F2TS_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ERROR_ESTIMATION() As String
            Get
                Return ResourceManager.GetString("F2TS_ERROR_ESTIMATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ERROR_INTERACTIONS() As String
            Get
                Return ResourceManager.GetString("F2TS_ERROR_INTERACTIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ERROR_NO_TS() As String
            Get
                Return ResourceManager.GetString("F2TS_ERROR_NO_TS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_ERROR_SENSITIVITY_SETBLOCKS() As String
            Get
                Return ResourceManager.GetString("F2TS_ERROR_SENSITIVITY_SETBLOCKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_PROMPT_CONVERGED() As String
            Get
                Return ResourceManager.GetString("F2TS_PROMPT_CONVERGED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2TS_PROMPT_ITERATIONS() As String
            Get
                Return ResourceManager.GetString("F2TS_PROMPT_ITERATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FMSY_RESULTS_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("FMSY_RESULTS_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FMSY_RESULTS_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("FMSY_RESULTS_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FMSY_STATUS_NOTFOUND() As String
            Get
                Return ResourceManager.GetString("FMSY_STATUS_NOTFOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FMSY_STATUS_RUNNING() As String
            Get
                Return ResourceManager.GetString("FMSY_STATUS_RUNNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FORCING_DATA_CHANGED() As String
            Get
                Return ResourceManager.GetString("FORCING_DATA_CHANGED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GE_CLEARED() As String
            Get
                Return ResourceManager.GetString("GE_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GE_RANGE() As String
            Get
                Return ResourceManager.GetString("GE_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERIC_ABORTING_EDIT_DATA() As String
            Get
                Return ResourceManager.GetString("GENERIC_ABORTING_EDIT_DATA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERIC_PROMPT_ESTIMATED() As String
            Get
                Return ResourceManager.GetString("GENERIC_PROMPT_ESTIMATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERIC_SAVE_RESOLUTION() As String
            Get
                Return ResourceManager.GetString("GENERIC_SAVE_RESOLUTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERIC_STATUS_INITIALIZING() As String
            Get
                Return ResourceManager.GetString("GENERIC_STATUS_INITIALIZING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GS_CLEARED() As String
            Get
                Return ResourceManager.GetString("GS_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GS_RANGE() As String
            Get
                Return ResourceManager.GetString("GS_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ICORE_ADD_NULL() As String
            Get
                Return ResourceManager.GetString("ICORE_ADD_NULL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_ERROR_CANNOTACCESS() As String
            Get
                Return ResourceManager.GetString("IMPORT_ERROR_CANNOTACCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_ERROR_CANNOTCREATE() As String
            Get
                Return ResourceManager.GetString("IMPORT_ERROR_CANNOTCREATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_ERROR_COMMIT() As String
            Get
                Return ResourceManager.GetString("IMPORT_ERROR_COMMIT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_ERROR_INCOMPATIBLE() As String
            Get
                Return ResourceManager.GetString("IMPORT_ERROR_INCOMPATIBLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_CREATEECOSIMGROUP() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_CREATEECOSIMGROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_CREATEECOSPACEFLEET() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_CREATEECOSPACEFLEET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_CREATEECOSPACEGROUP() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_CREATEECOSPACEGROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_CREATEFISHMORTSHAPE() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_CREATEFISHMORTSHAPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_GROUPAREA() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_GROUPAREA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_FIX_GROUPUNASSIM() As String
            Get
                Return ResourceManager.GetString("IMPORT_FIX_GROUPUNASSIM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_NO_DESCRIPTION() As String
            Get
                Return ResourceManager.GetString("IMPORT_NO_DESCRIPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_POGRESS_DIETCOMP() As String
            Get
                Return ResourceManager.GetString("IMPORT_POGRESS_DIETCOMP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_CATCH() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_CATCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_COMPLETE() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_COMPLETE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOPATHGROUPS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOPATHGROUPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECORANGER() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECORANGER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSIMFLEETS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSIMFLEETS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSIMFLEETS_AT() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSIMFLEETS_AT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSIMGROUPS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSIMGROUPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSIMGROUPS_AT() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSIMGROUPS_AT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACEBASEMAP() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACEBASEMAP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACEFLEETS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACEFLEETS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACEGROUPS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACEGROUPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACEMPAS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACEMPAS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACEREGIONS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACEREGIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOSPACESCENARIOS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOSPACESCENARIOS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOTRACER() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOTRACER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_ECOTRACERGROUPS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_ECOTRACERGROUPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_FAILED() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_FLEET() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_FLEET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_FORCINGAPPLICATIONS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_FORCINGAPPLICATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_FORCINGMEDIATION() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_FORCINGMEDIATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_MODEL() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_MODEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_PEDIGREE() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_PEDIGREE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_QUOTES() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_QUOTES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_SCENARIO() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_SCENARIO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_STANZA() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_STANZA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_STARTED() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_STARTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_SUCCES() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_SUCCES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_TAXONOMY() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_TAXONOMY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROGRESS_TIMESERIES() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROGRESS_TIMESERIES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_PROPRESS_ECOSPACEHABITATS() As String
            Get
                Return ResourceManager.GetString("IMPORT_PROPRESS_ECOSPACEHABITATS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_ECORANGER() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_ECORANGER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_FORCINGDUPLICATE() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_FORCINGDUPLICATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_FORCINGMULTIPLEASSIGNMENTS() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_FORCINGMULTIPLEASSIGNMENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_FORCINGNOTIMPORTED() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_FORCINGNOTIMPORTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_FORCINGTYPEMISSING() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_FORCINGTYPEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_MULTISTANZASHAPE() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_MULTISTANZASHAPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_PAIRDETAILS() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_PAIRDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_PAIRSNOTSUPPORTED() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_PAIRSNOTSUPPORTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_TIMESERIESFLEET() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_TIMESERIESFLEET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_TIMESERIESTYPE() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_TIMESERIESTYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT_WARNING_TIMESIERIESGROUP() As String
            Get
                Return ResourceManager.GetString("IMPORT_WARNING_TIMESIERIESGROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LOAD_ERROR_MODEL() As String
            Get
                Return ResourceManager.GetString("LOAD_ERROR_MODEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAP_INVALID_NOPP() As String
            Get
                Return ResourceManager.GetString("MAP_INVALID_NOPP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MAP_INVALID_NOWATERCELLS() As String
            Get
                Return ResourceManager.GetString("MAP_INVALID_NOWATERCELLS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MEDIATION_ZERO_BASE() As String
            Get
                Return ResourceManager.GetString("MEDIATION_ZERO_BASE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MEDIATION_ZERO_BASE_DETAIL() As String
            Get
                Return ResourceManager.GetString("MEDIATION_ZERO_BASE_DETAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODEL_READONLY() As String
            Get
                Return ResourceManager.GetString("MODEL_READONLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODELFRIMSIM_BA_ENDYEAR_ADJ() As String
            Get
                Return ResourceManager.GetString("MODELFRIMSIM_BA_ENDYEAR_ADJ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODELFRIMSIM_BA_STARTYEAR_ADJ() As String
            Get
                Return ResourceManager.GetString("MODELFRIMSIM_BA_STARTYEAR_ADJ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODELFROMSIM_GENERATED() As String
            Get
                Return ResourceManager.GetString("MODELFROMSIM_GENERATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_APPLY_ERROR() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_APPLY_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_ECOPATH_ERROR() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_ECOPATH_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_ECOPATH_TOOMANYMISSING() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_ECOPATH_TOOMANYMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_ECOSIM_MISSING() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_ECOSIM_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_RESTORE_FAILED() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_RESTORE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_RUN_ERROR() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_RUN_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTECARLO_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("MONTECARLO_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MPAOPT_ERROR() As String
            Get
                Return ResourceManager.GetString("MPAOPT_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MPAOPT_NODATA_RESUME() As String
            Get
                Return ResourceManager.GetString("MPAOPT_NODATA_RESUME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MPAOPT_RUNNING() As String
            Get
                Return ResourceManager.GetString("MPAOPT_RUNNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSE_FIXF_FIXESC_FAILEDVALIDATION() As String
            Get
                Return ResourceManager.GetString("MSE_FIXF_FIXESC_FAILEDVALIDATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSE_LPSOLVER_NONOPTIMAL() As String
            Get
                Return ResourceManager.GetString("MSE_LPSOLVER_NONOPTIMAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSE_VALIDATION_EFFORT() As String
            Get
                Return ResourceManager.GetString("MSE_VALIDATION_EFFORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSE_VALIDATION_FIXEDESCAPEMENT() As String
            Get
                Return ResourceManager.GetString("MSE_VALIDATION_FIXEDESCAPEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSE_VALIDATION_QUOTAS() As String
            Get
                Return ResourceManager.GetString("MSE_VALIDATION_QUOTAS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_ERROR_RUN() As String
            Get
                Return ResourceManager.GetString("MSY_ERROR_RUN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_ERROR_RUN_FMSY() As String
            Get
                Return ResourceManager.GetString("MSY_ERROR_RUN_FMSY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_RESULTS_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("MSY_RESULTS_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_RESULTS_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("MSY_RESULTS_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_STATUS_RUNNING() As String
            Get
                Return ResourceManager.GetString("MSY_STATUS_RUNNING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MSY_WARNING_TIMESERIES() As String
            Get
                Return ResourceManager.GetString("MSY_WARNING_TIMESERIES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OUTPUT_DIRECTORY_MISSING() As String
            Get
                Return ResourceManager.GetString("OUTPUT_DIRECTORY_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OUTPUT_NOT_EDITABLE() As String
            Get
                Return ResourceManager.GetString("OUTPUT_NOT_EDITABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PB_CLEARED() As String
            Get
                Return ResourceManager.GetString("PB_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PB_RANGE() As String
            Get
                Return ResourceManager.GetString("PB_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLUGIN_PROMPT_DISABLE() As String
            Get
                Return ResourceManager.GetString("PLUGIN_PROMPT_DISABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLUGIN_SAVE_PROMPT() As String
            Get
                Return ResourceManager.GetString("PLUGIN_SAVE_PROMPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROMPT_DISCARD_CHANGES() As String
            Get
                Return ResourceManager.GetString("PROMPT_DISCARD_CHANGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROMPT_SAVE_CHANGES() As String
            Get
                Return ResourceManager.GetString("PROMPT_SAVE_CHANGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_ERROR_WEIGHTCLASSES() As String
            Get
                Return ResourceManager.GetString("PSD_ERROR_WEIGHTCLASSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_MISSING_INPUT() As String
            Get
                Return ResourceManager.GetString("PSD_MISSING_INPUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_REQ_K_VBGF() As String
            Get
                Return ResourceManager.GetString("PSD_REQ_K_VBGF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_REQ_LW() As String
            Get
                Return ResourceManager.GetString("PSD_REQ_LW", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_RUN_ERROR() As String
            Get
                Return ResourceManager.GetString("PSD_RUN_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PSD_RUN_SUCCESS() As String
            Get
                Return ResourceManager.GetString("PSD_RUN_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QB_CLEARED() As String
            Get
                Return ResourceManager.GetString("QB_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QB_MISSING_GROUP() As String
            Get
                Return ResourceManager.GetString("QB_MISSING_GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QB_RANGE() As String
            Get
                Return ResourceManager.GetString("QB_RANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELOAD_ECOSPACE() As String
            Get
                Return ResourceManager.GetString("RELOAD_ECOSPACE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SCENARIO_DELETE_LOADED() As String
            Get
                Return ResourceManager.GetString("SCENARIO_DELETE_LOADED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_EXPORT_ERROR() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_EXPORT_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_EXPORT_EXCEPTION() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_EXPORT_EXCEPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_EXPORT_SUCCESS() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_EXPORT_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_LOAD_ERROR_DETAIL() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_LOAD_ERROR_DETAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_LOAD_ERROR_GENERIC() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_LOAD_ERROR_GENERIC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_MISSINGDATA() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_MISSINGDATA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_MISSINGDATA_DETAIL() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_MISSINGDATA_DETAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_POP_FAILED_LOAD() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_POP_FAILED_LOAD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_POP_FAILED_LOCK() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_POP_FAILED_LOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPATIALTEMPORAL_TOOMANYTIMESTEPS() As String
            Get
                Return ResourceManager.GetString("SPATIALTEMPORAL_TOOMANYTIMESTEPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_APPLY_DATAERROR() As String
            Get
                Return ResourceManager.GetString("STANZA_APPLY_DATAERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_CALCULATEPARMS_DATAERROR() As String
            Get
                Return ResourceManager.GetString("STANZA_CALCULATEPARMS_DATAERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_CALCULATEPARMS_TOOMANYMISSING() As String
            Get
                Return ResourceManager.GetString("STANZA_CALCULATEPARMS_TOOMANYMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_CANCEL_DATAERROR() As String
            Get
                Return ResourceManager.GetString("STANZA_CANCEL_DATAERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_KinVGBF_MISSING() As String
            Get
                Return ResourceManager.GetString("STANZA_KinVGBF_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_LEADING_ADJUSTED() As String
            Get
                Return ResourceManager.GetString("STANZA_LEADING_ADJUSTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_LEADING_MISSING() As String
            Get
                Return ResourceManager.GetString("STANZA_LEADING_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_LEADINGB_ADJUSTED() As String
            Get
                Return ResourceManager.GetString("STANZA_LEADINGB_ADJUSTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_LEADINGCB_ADJUSTED() As String
            Get
                Return ResourceManager.GetString("STANZA_LEADINGCB_ADJUSTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STANZA_MORT_MISSING() As String
            Get
                Return ResourceManager.GetString("STANZA_MORT_MISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_DATABASE_UPDATE() As String
            Get
                Return ResourceManager.GetString("STATUS_DATABASE_UPDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_EXCEPTION() As String
            Get
                Return ResourceManager.GetString("STATUS_EXCEPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_INDEXING_DATASET() As String
            Get
                Return ResourceManager.GetString("STATUS_INDEXING_DATASET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_PLUGIN_LOADED() As String
            Get
                Return ResourceManager.GetString("STATUS_PLUGIN_LOADED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_PLUGIN_SANDBOXED() As String
            Get
                Return ResourceManager.GetString("STATUS_PLUGIN_SANDBOXED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_PLUGIN_UNLOADED() As String
            Get
                Return ResourceManager.GetString("STATUS_PLUGIN_UNLOADED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_PLUGIN_USERDISABLED() As String
            Get
                Return ResourceManager.GetString("STATUS_PLUGIN_USERDISABLED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SAVING_CHANGES() As String
            Get
                Return ResourceManager.GetString("STATUS_SAVING_CHANGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SPATIALTEMPORAL_ADAPTERROR() As String
            Get
                Return ResourceManager.GetString("STATUS_SPATIALTEMPORAL_ADAPTERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SPATIALTEMPORAL_APPLIED() As String
            Get
                Return ResourceManager.GetString("STATUS_SPATIALTEMPORAL_APPLIED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SPATIALTEMPORAL_LOADING() As String
            Get
                Return ResourceManager.GetString("STATUS_SPATIALTEMPORAL_LOADING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SPATIALTEMPORAL_SAVED() As String
            Get
                Return ResourceManager.GetString("STATUS_SPATIALTEMPORAL_SAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS_SPATIALTERMPORAL_CALCULATING() As String
            Get
                Return ResourceManager.GetString("STATUS_SPATIALTERMPORAL_CALCULATING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_CVFORMAT() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_CVFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_CVVALUEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_CVVALUEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_GROUP_NOTFISHED() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_GROUP_NOTFISHED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_IDENTICALSEPARATORS() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_IDENTICALSEPARATORS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_INVALIDFLEET() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_INVALIDFLEET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_INVALIDGROUP() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_INVALIDGROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_POOLFORMAT() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_POOLFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_POOLLINEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_POOLLINEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_POOLVALUEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_POOLVALUEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_TOOMANYWEIGHTS() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_TOOMANYWEIGHTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_TYPEFORMAT() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_TYPEFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_TYPELINEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_TYPELINEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_TYPEVALUEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_TYPEVALUEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_VALUEFORMAT() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_VALUEFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_VALUENEGATIVE() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_VALUENEGATIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_WEIGHTFORMAT() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_WEIGHTFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_WEIGHTVALUEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_WEIGHTVALUEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_YEARLINEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_YEARLINEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_YEARMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_YEARMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_ERROR_YEARVALUEMISSING() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_ERROR_YEARVALUEMISSING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_EXPORT_FAILED() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_EXPORT_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_EXPORT_SUCCESS() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_EXPORT_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_LOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_LOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_LOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_LOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_UNLOAD_FAILED() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_UNLOAD_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TIMESERIES_UNLOAD_SUCCESS() As String
            Get
                Return ResourceManager.GetString("TIMESERIES_UNLOAD_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRACER_RESULTS_SAVE_FAILED() As String
            Get
                Return ResourceManager.GetString("TRACER_RESULTS_SAVE_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRACER_RESULTS_SAVE_SUCCESS() As String
            Get
                Return ResourceManager.GetString("TRACER_RESULTS_SAVE_SUCCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_NOT_FOUND() As String
            Get
                Return ResourceManager.GetString("VARIABLE_NOT_FOUND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_NOT_SET() As String
            Get
                Return ResourceManager.GetString("VARIABLE_NOT_SET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_ADJUSTED() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_ADJUSTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_CLEARED() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_CLEARED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_ERROR() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_ERROR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_FAILED() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_FAILED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_FAILED_EVEN() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_FAILED_EVEN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_FAILED_ODD() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_FAILED_ODD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VARIABLE_VALIDATION_PASSED() As String
            Get
                Return ResourceManager.GetString("VARIABLE_VALIDATION_PASSED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VULNERABILITIES_PROMPT_RESET() As String
            Get
                Return ResourceManager.GetString("VULNERABILITIES_PROMPT_RESET", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

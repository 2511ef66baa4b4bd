Option Strict On
Option Explicit On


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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Synchro.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property strAclFailed() As String
            Get
                Return ResourceManager.GetString("strAclFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAskContinue() As String
            Get
                Return ResourceManager.GetString("strAskContinue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAskCreateFile() As String
            Get
                Return ResourceManager.GetString("strAskCreateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAskCreateFolder() As String
            Get
                Return ResourceManager.GetString("strAskCreateFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAskDeleteFile() As String
            Get
                Return ResourceManager.GetString("strAskDeleteFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAskDeleteFolder() As String
            Get
                Return ResourceManager.GetString("strAskDeleteFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strAttributesFailed() As String
            Get
                Return ResourceManager.GetString("strAttributesFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strChangeACLs() As String
            Get
                Return ResourceManager.GetString("strChangeACLs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strChangeAttributes() As String
            Get
                Return ResourceManager.GetString("strChangeAttributes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strCopyFailed() As String
            Get
                Return ResourceManager.GetString("strCopyFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strCopyfile() As String
            Get
                Return ResourceManager.GetString("strCopyfile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strCreateFolder() As String
            Get
                Return ResourceManager.GetString("strCreateFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strDeleteFailed() As String
            Get
                Return ResourceManager.GetString("strDeleteFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strDeleteFile() As String
            Get
                Return ResourceManager.GetString("strDeleteFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strDeleteFolder() As String
            Get
                Return ResourceManager.GetString("strDeleteFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strErrorLog() As String
            Get
                Return ResourceManager.GetString("strErrorLog", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strExcludedFile() As String
            Get
                Return ResourceManager.GetString("strExcludedFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strExcludedFolder() As String
            Get
                Return ResourceManager.GetString("strExcludedFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strMilliseconds() As String
            Get
                Return ResourceManager.GetString("strMilliseconds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionA() As String
            Get
                Return ResourceManager.GetString("strOptionA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionD() As String
            Get
                Return ResourceManager.GetString("strOptionD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionE() As String
            Get
                Return ResourceManager.GetString("strOptionE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionK() As String
            Get
                Return ResourceManager.GetString("strOptionK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionR() As String
            Get
                Return ResourceManager.GetString("strOptionR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionS() As String
            Get
                Return ResourceManager.GetString("strOptionS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionSamba() As String
            Get
                Return ResourceManager.GetString("strOptionSamba", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionU() As String
            Get
                Return ResourceManager.GetString("strOptionU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strOptionZ() As String
            Get
                Return ResourceManager.GetString("strOptionZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strQuestionMark() As String
            Get
                Return ResourceManager.GetString("strQuestionMark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSizeFailed() As String
            Get
                Return ResourceManager.GetString("strSizeFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSource() As String
            Get
                Return ResourceManager.GetString("strSource", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSourceDirFailed() As String
            Get
                Return ResourceManager.GetString("strSourceDirFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSyncPreparing() As String
            Get
                Return ResourceManager.GetString("strSyncPreparing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSyncStart() As String
            Get
                Return ResourceManager.GetString("strSyncStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strTarget() As String
            Get
                Return ResourceManager.GetString("strTarget", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strTargetDirFailed() As String
            Get
                Return ResourceManager.GetString("strTargetDirFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strTargetDirIncorrect() As String
            Get
                Return ResourceManager.GetString("strTargetDirIncorrect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strTargetInSource() As String
            Get
                Return ResourceManager.GetString("strTargetInSource", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strTimeDifferenceAllowed() As String
            Get
                Return ResourceManager.GetString("strTimeDifferenceAllowed", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

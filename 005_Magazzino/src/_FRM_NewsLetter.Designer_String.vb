' Gives form code typed access to one string table, with one shared read-only property per key.
' Unlike the classes above, it is declared outside the My.Resources namespace. It still loads its
' table the same way: a literal base name is handed to a ResourceManager that is created on first
' use and cached. Every property passes the shared culture field, so one assignment to Culture
' switches all of them together, and no initialisation call has to come before the first read.
Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class _FRM_NewsLetter
    
    ''' <summary>
    ''' Holds the manager once the first lookup has built it; the manager is built again only while
    ''' this field is Nothing.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Initially Nothing, which the manager treats as the calling thread's UI culture. Because the
    ''' field is Shared, a value set from one thread also changes what other threads get.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        ' The class keeps no instance data, so every member is reached through the type name.
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' ReferenceEquals checks for the unset field without invoking any equality logic, so
            ' the block runs only before a manager has been stored.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The manager searches this type's assembly and its culture satellites for
                ' resources under the literal base name. Since the class sits outside
                ' My.Resources, only this literal ties it to its table, and a mismatch surfaces as
                ' MissingManifestResourceException on the first GetString.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_NewsLetter", GetType(_FRM_NewsLetter).Assembly)
                ' Building into a local and then assigning means the field only ever holds a fully
                ' constructed manager.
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
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            ' No validation is done, and Nothing is accepted. Nothing restores thread-based
            ' culture selection for later reads.
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property Attenzionedigitarelanewsletterdaspedire() As String
        Get
            ' GetString resolves the key through the culture fallback chain and returns Nothing
            ' when no culture has it, so callers get Nothing rather than an error. For example,
            ' es-MX is tried first, then es, then the neutral table.
            Return ResourceManager.GetString("Attenzionedigitarelanewsletterdaspedire", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Bold() As String
        Get
            Return ResourceManager.GetString("Bold", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Center() As String
        Get
            Return ResourceManager.GetString("Center", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Color() As String
        Get
            Return ResourceManager.GetString("Color", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Errorenellaconnessionealserver() As String
        Get
            Return ResourceManager.GetString("Errorenellaconnessionealserver", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Font() As String
        Get
            Return ResourceManager.GetString("Font", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Invia() As String
        Get
            Return ResourceManager.GetString("Invia", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property InvioMail() As String
        Get
            Return ResourceManager.GetString("InvioMail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Italic() As String
        Get
            Return ResourceManager.GetString("Italic", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Left() As String
        Get
            Return ResourceManager.GetString("Left", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Mail() As String
        Get
            Return ResourceManager.GetString("Mail", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property MessageText() As String
        Get
            Return ResourceManager.GetString("MessageText", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property NewsLetter() As String
        Get
            Return ResourceManager.GetString("NewsLetter", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Nuovo() As String
        Get
            Return ResourceManager.GetString("Nuovo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Open() As String
        Get
            Return ResourceManager.GetString("Open", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The property name is the key verbatim, so entries such as those starting with Point must
    ''' exist under exactly these spellings, with matching case.
    ''' </summary>
    Friend Shared ReadOnly Property Pointhtm() As String
        Get
            Return ResourceManager.GetString("Pointhtm", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Pointhtml() As String
        Get
            Return ResourceManager.GetString("Pointhtml", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Pointrtf() As String
        Get
            Return ResourceManager.GetString("Pointrtf", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Pointtxt() As String
        Get
            Return ResourceManager.GetString("Pointtxt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Right() As String
        Get
            Return ResourceManager.GetString("Right", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Save() As String
        Get
            Return ResourceManager.GetString("Save", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Strikeout() As String
        Get
            Return ResourceManager.GetString("Strikeout", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Returns whatever the table stores under Subbbbe. Renaming that entry without changing this
    ''' literal makes the property return Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Subbbbe() As String
        Get
            Return ResourceManager.GetString("Subbbbe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Super() As String
        Get
            Return ResourceManager.GetString("Super", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Therewasanerrorloadingthefile() As String
        Get
            Return ResourceManager.GetString("Therewasanerrorloadingthefile", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Therewasanerrorsavingthefile() As String
        Get
            Return ResourceManager.GetString("Therewasanerrorsavingthefile", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Underline() As String
        Get
            ' Each read repeats the lookup instead of caching the string. A Culture change made
            ' while a form is open therefore applies to the next read of this or any other
            ' property.
            Return ResourceManager.GetString("Underline", resourceCulture)
        End Get
    End Property
End Class

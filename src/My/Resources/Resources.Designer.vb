Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RalbeVik.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property Arrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ASAALogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ASAALogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BackArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BackArrow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Blank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoxA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoxB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoxBlank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxBlank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoxC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BoxD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BoxD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CarBlank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CarBlank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CarHere() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CarHere", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CarThere() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CarThere", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDCF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDCF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDCFEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDCFEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDCFSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDCFSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDDemand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDDemand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDDemandEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDDemandEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDDemandSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDDemandSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDExp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDExp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDExpEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDExpEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDExpSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDExpSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDNoFeedback() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDNoFeedback", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDNoFeedbackEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDNoFeedbackEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDNofeedbackSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDNofeedbackSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CLDSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLDSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property crowd_talking_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("crowd_talking_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property crowd_talking_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("crowd_talking_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property crowd_talking_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("crowd_talking_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ForkBlank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ForkBlank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ForkProd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ForkProd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ForkWare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ForkWare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property index() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("index", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Intro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Intro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logistics() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logistics", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logistics1A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logistics1A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logistics2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logistics2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logistics3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logistics3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ModelSelection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ModelSelection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductBlank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductBlank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Production() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Production", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ProductionCLD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductionCLD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property proverbs() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("proverbs", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSector() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSector", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSector1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSector1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSector2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSector2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSectorCLD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSectorCLD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSectorCLDEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSectorCLDEN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PublicSectorCLDSK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PublicSectorCLDSK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pytel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pytel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Setter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Setter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Setter2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Setter2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property U1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("U1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Worker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Worker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Worker2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Worker2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

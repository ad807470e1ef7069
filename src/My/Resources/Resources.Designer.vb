Option Strict On
Option Explicit On


Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ValvoRo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Casino2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Casino2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Casino3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Casino3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cover2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cover2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cover21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cover21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dice() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("dice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Dice0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice0red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice0red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice1red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice1red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice2red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice2red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice3red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice3red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice4red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice4red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice5red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice5red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dice6red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dice6red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property drop() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("drop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Form2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Form2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property goodbye() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("goodbye", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Installation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Installation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pop() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("pop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property reville() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("reville", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Yatky() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Yatky", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

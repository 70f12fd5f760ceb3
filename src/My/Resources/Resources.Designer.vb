Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  一个强类型的资源类，用于查找本地化的字符串等。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  返回此类使用的缓存的 ResourceManager 实例。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ECSections.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  使用此强类型资源类，为所有资源查找
        '''  重写当前线程的 CurrentUICulture 属性。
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
        
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Channel_Parallel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Channel_Parallel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Channel_Taper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Channel_Taper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property raldavex_ys168_com() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("raldavex.ys168.com", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property find() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("find", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property I_Parallel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_Parallel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property I_Taper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I_Taper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property L_Equal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_Equal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property L_UnEqual() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_UnEqual", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property QE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Snap1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snap1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Snap4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snap4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Snap41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snap41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Tools2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tools2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Tools21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tools21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property UserBeam_H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UserBeam_H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property UserColumn_CHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UserColumn_CHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property UserColumn_H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UserColumn_H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property UserColumn_RHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UserColumn_RHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property UserColumn_SHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UserColumn_SHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 二维码_小_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二维码(小)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_C形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_C形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_I形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_I形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_L形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_L形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_T形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_T形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_三角形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_三角形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_圆形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_圆形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_圆环() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_圆环", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_梯形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_梯形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_矩形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_矩形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 几何特征_2D_空心矩形() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("几何特征_2D_空心矩形", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 微信图片_20201107162104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("微信图片_20201107162104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 插值背景1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("插值背景1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 插值背景2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("插值背景2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property 联系二维码() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("联系二维码", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

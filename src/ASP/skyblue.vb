' Supplies the "skyblue" page theme. The constructor fills a dictionary that maps each skin key,
' built from a control type plus a SkinID, to a ControlSkin that wraps one of the builder methods,
' and it records two linked style sheets. When a page applies the theme, ASP.NET looks up a
' control's type and SkinID in ControlSkins and calls the matching builder, which sets the skinned
' properties and returns the same control. The GridView builder hands each of the grid's row
' styles to a small helper, so those helpers are reached only through that one builder.
Imports Resources
Imports Microsoft.VisualBasic

Namespace Global.ASP
    
    Public Class skyblue
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' Keyed by the objects from CreateSkinKey and valued by ControlSkin instances; it is
        ''' filled once in the constructor and handed to the framework through ControlSkins.
        ''' </summary>
        Private __controlSkins As System.Collections.Specialized.HybridDictionary
        
        ''' <summary>
        ''' App-relative URLs of the theme's CSS files, returned unchanged by LinkedStyleSheets.
        ''' </summary>
        Private __linkedStyleSheets() As String
        
        Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
            Get
                Return Me.__controlSkins
            End Get
        End Property
        
        Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
            Get
                Return Me.__linkedStyleSheets
            End Get
        End Property
        
        ''' <summary>
        ''' All app-relative paths in this theme, such as the image URLs below, sit under this
        ''' folder.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
            Get
                Return "~/App_Themes/skyblue/"
            End Get
        End Property
        
        Private Shared __initialized As Boolean
        
        ''' <summary>
        ''' Shared keys are computed once per AppDomain, so every instance registers its skins under
        ''' the same key objects. A control matches only when both its type and its SkinID equal the
        ''' pair, for example an Image with SkinID "description".
        ''' </summary>
        Private Shared __BuildControl__control2_skinKey As Object = PageTheme.CreateSkinKey(GetType(System.Web.UI.WebControls.Image), "description")
        
        Private Shared __BuildControl__control3_skinKey As Object = PageTheme.CreateSkinKey(GetType(System.Web.UI.WebControls.Image), "icon")
        
        Private Shared __BuildControl__control4_skinKey As Object = PageTheme.CreateSkinKey(GetType(System.Web.UI.WebControls.Image), "info")
        
        ''' <summary>
        ''' This is a named skin, so it applies only to GridViews whose SkinID is "gridviewSkin",
        ''' not to every GridView.
        ''' </summary>
        Private Shared __BuildControl__control5_skinKey As Object = PageTheme.CreateSkinKey(GetType(System.Web.UI.WebControls.GridView), "gridviewSkin")
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' A capacity of 4 matches the four skins registered below.
            Me.__controlSkins = New System.Collections.Specialized.HybridDictionary(4)
            Me.__linkedStyleSheets = New String() {"~/App_Themes/skyblue/dtree.css", "~/App_Themes/skyblue/style.css"}
            ' Each entry pairs the control type with a builder delegate. The framework invokes the
            ' delegate only when the key matches, which is why the builder can cast without a type
            ' check.
            Me.__controlSkins(__BuildControl__control2_skinKey) = New System.Web.UI.ControlSkin(GetType(System.Web.UI.WebControls.Image), AddressOf Me.__BuildControl__control2)
            Me.__controlSkins(__BuildControl__control3_skinKey) = New System.Web.UI.ControlSkin(GetType(System.Web.UI.WebControls.Image), AddressOf Me.__BuildControl__control3)
            Me.__controlSkins(__BuildControl__control4_skinKey) = New System.Web.UI.ControlSkin(GetType(System.Web.UI.WebControls.Image), AddressOf Me.__BuildControl__control4)
            Me.__controlSkins(__BuildControl__control5_skinKey) = New System.Web.UI.ControlSkin(GetType(System.Web.UI.WebControls.GridView), AddressOf Me.__BuildControl__control5)
            If (skyblue.__initialized = false) Then
                skyblue.__initialized = true
            End If
        End Sub
        
        ''' <summary>
        ''' Builder for Image controls with SkinID "description": it casts the incoming control,
        ''' points it at the theme's book image and returns the same instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control2(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As System.Web.UI.WebControls.Image = CType(ctrl,System.Web.UI.WebControls.Image)
            
            __ctrl.ImageUrl = "~/App_Themes/skyblue/images/book.png"
            
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Same pattern as the "description" builder, for SkinID "icon".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control3(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As System.Web.UI.WebControls.Image = CType(ctrl,System.Web.UI.WebControls.Image)
            
            __ctrl.ImageUrl = "~/App_Themes/skyblue/images/bz.png"
            
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Same pattern, for SkinID "info".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As System.Web.UI.WebControls.Image = CType(ctrl,System.Web.UI.WebControls.Image)
            
            __ctrl.ImageUrl = "~/App_Themes/skyblue/images/tit.png"
            
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Row style helper, called only from the GridView builder with its RowStyle. It sets just
        ''' the RGB 0,0,102 text color and leaves the other style properties untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(0, 0, 102)
            
        End Sub
        
        ''' <summary>
        ''' Footer style helper: a white background with the same 0,0,102 text color as the rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            
            __ctrl.BackColor = System.Drawing.Color.White
            
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(0, 0, 102)
            
        End Sub
        
        ''' <summary>
        ''' Pager style helper: the same as the footer, plus left alignment of the pager content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            
            __ctrl.BackColor = System.Drawing.Color.White
            
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(0, 0, 102)
            
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            
        End Sub
        
        ''' <summary>
        ''' Selected-row style helper: bold white text on RGB 102,153,153.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            
            __ctrl.BackColor = System.Drawing.Color.FromArgb(102, 153, 153)
            
            __ctrl.Font.Bold = true
            
            __ctrl.ForeColor = System.Drawing.Color.White
            
        End Sub
        
        ''' <summary>
        ''' Header style helper: bold white text on RGB 0,102,153, differing from the selected-row
        ''' style only in its background.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control10(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            
            __ctrl.BackColor = System.Drawing.Color.FromArgb(0, 102, 153)
            
            __ctrl.Font.Bold = true
            
            __ctrl.ForeColor = System.Drawing.Color.White
            
        End Sub
        
        ''' <summary>
        ''' Builder for GridViews with SkinID "gridviewSkin": it sets the table-level appearance,
        ''' then passes each style object the grid owns to its helper, and returns the same grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control5(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As System.Web.UI.WebControls.GridView = CType(ctrl,System.Web.UI.WebControls.GridView)
            
            __ctrl.BackColor = System.Drawing.Color.White
            
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(204, 204, 204)
            
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
            
            __ctrl.CellPadding = 3
            
            ' With column generation off, a page using this skin must declare its own columns, or
            ' no data columns are shown.
            __ctrl.AutoGenerateColumns = false
            
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            
            ' The helpers receive the grid's existing style objects and change them in place, so
            ' nothing needs to be assigned back.
            __BuildControl__control6(__ctrl.RowStyle)
            
            __BuildControl__control7(__ctrl.FooterStyle)
            
            __BuildControl__control8(__ctrl.PagerStyle)
            
            __BuildControl__control9(__ctrl.SelectedRowStyle)
            
            __BuildControl__control10(__ctrl.HeaderStyle)
            
            Return __ctrl
        End Function
    End Class
End Namespace

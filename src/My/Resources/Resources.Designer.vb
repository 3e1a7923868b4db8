Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Light_Board_Genie.Resources", GetType(Resources).Assembly)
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
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_cube_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_cube_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_cube_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_cube_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_laser_field() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_laser_field", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_laser_field_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_laser_field_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_pass_cube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_pass_cube", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_pass_cube_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_pass_cube_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_pellet_catcher() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_pellet_catcher", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_pellet_catcher_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_pellet_catcher_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_turret_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_turret_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _119px_Chamber_icon_turret_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_119px_Chamber_icon_turret_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_blades_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_blades_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_blades_hazard_on__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_blades_hazard_on__1_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_bridge_shield() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_bridge_shield", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_bridge_shield_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_bridge_shield_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cake() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cake", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cake_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cake_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_crusher_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_crusher_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_crusher_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_crusher_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cube_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cube_button", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cube_button_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cube_button_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cube_dispenser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cube_dispenser", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_cube_dispenser_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_cube_dispenser_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_dirty_water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_dirty_water", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_dirty_water_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_dirty_water_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_empty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_empty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_empty_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_empty_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_excursion_funnel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_excursion_funnel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_excursion_funnel_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_excursion_funnel_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_excursion_switch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_excursion_switch", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_excursion_switch_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_excursion_switch_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_faith_plate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_faith_plate", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_faith_plate_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_faith_plate_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_fling_enter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_fling_enter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_fling_enter_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_fling_enter_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_fling_exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_fling_exit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_fling_exit_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_fling_exit_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_redirection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_redirection", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_redirection_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_redirection_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_sensor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_sensor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_laser_sensor_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_laser_sensor_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_light_bridge() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_light_bridge", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_light_bridge_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_light_bridge_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_pellet_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_pellet_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_pellet_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_pellet_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_player_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_player_button", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_player_button_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_player_button_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_propulsion_gel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_propulsion_gel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_propulsion_gel_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_propulsion_gel_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_repulsion_gel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_repulsion_gel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_repulsion_gel_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_repulsion_gel_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_water_hazard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_water_hazard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _120px_Chamber_icon_water_hazard_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_120px_Chamber_icon_water_hazard_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property black_wall_metal_002b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black_wall_metal_002b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Chamber_progress() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chamber_progress", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property darkboard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("darkboard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LB_dirty_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LB_dirty_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LB_dirty_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LB_dirty_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LB_dirty_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LB_dirty_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LBD_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LBD_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LBD_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LBD_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LBD_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LBD_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property LBEico() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("LBEico", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property LBGicon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("LBGicon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LIGHT_BOARD_GENIE_SPLASH_SCREEN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LIGHT_BOARD_GENIE_SPLASH_SCREEN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property light_flicker_02() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("light_flicker_02", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property light_flicker_30() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("light_flicker_30", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property light_flicker_end_01() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("light_flicker_end_01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property light_humm() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("light_humm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lightboardframe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lightboardframe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lightboardframe_dirty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lightboardframe_dirty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liteboard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liteboard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liteboard2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liteboard2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property litup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("litup", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property portchk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portchk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property portx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portx", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property signage_blank_slate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("signage_blank_slate", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sound() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sound", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property speaker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("speaker", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stain_concrete014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stain_concrete014", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stain_concrete014___Copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stain_concrete014___Copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property toon_companion_cube_stock_by_lorraro_d4vqwp6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("toon_companion_cube_stock_by_lorraro_d4vqwp6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tumblr_m9z2bdFxoL1qcb7k0o1_500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tumblr_m9z2bdFxoL1qcb7k0o1_500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UniversLTStd_BoldCn() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UniversLTStd_BoldCn", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property UniversLTStd_LightUltraCn() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UniversLTStd_LightUltraCn", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace

Imports System.Windows.Media

Partial Public Class MainWindow
    Inherits Global.System.Windows.Window
    Implements Global.System.Windows.Markup.IComponentConnector

    ''' <summary>
    ''' These 16 fields are private, since Dim at class level means Private in Visual Basic. The
    ''' single "As New RotateTransform" at the end applies to every name in the list: a name inserted
    ''' with its own As clause changes the type only of itself and of the names before it back to
    ''' the previous As clause. Each name gets its own transform, created here at angle 0.
    ''' RotateTransform.Angle is in degrees, and in WPF's y-down coordinates a positive angle turns
    ''' clockwise on screen. The pivot is CenterX/CenterY in the target's own coordinates and
    ''' defaults to (0, 0), its top-left corner. A pivot left at the default swings a shape about its
    ''' corner, not a joint, so each part in MainWindow.xaml sets its RenderTransformOrigin there.
    ''' </summary>
    Dim RhtHindLeg_A_Tr, RhtHindLeg_B_Tr, RhtHindLeg_C_Tr, RhtHindPawTr,
    LeftHindLeg_A_Tr, LeftHindLeg_B_Tr, LeftHindLeg_C_Tr, LeftHindPawTr,
    RhtForeLeg_A_Tr, RhtForeLeg_B_Tr, RhtForeLeg_C_Tr, RhtForePawTr,
    LeftForeLeg_A_Tr, LeftForeLeg_B_Tr, LeftForeLeg_C_Tr, LeftForePawTr As New RotateTransform

    ''' <summary>
    ''' Starts at 0.0. As a Double it never throws on overflow: sums past about 1.8E308 become
    ''' Infinity, and 0.0 / 0.0 gives NaN, which WPF cannot use as a position.
    ''' </summary>
    Dim Y_Pos As Double

    '''<summary>
    '''Window Name.
    '''</summary>
    Friend WithEvents Window As Global.Avalona.MainWindow

    '''<summary>
    '''LayoutRoot Name.
    '''</summary>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Canvas

    '''<summary>
    '''BgrndRct1 Name.
    '''</summary>
    Friend WithEvents BgrndRct1 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''BgrndRct2 Name.
    '''</summary>
    Friend WithEvents BgrndRct2 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''BgrndRct3 Name.
    '''</summary>
    Friend WithEvents BgrndRct3 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''BgrndRct4 Name.
    '''</summary>
    Friend WithEvents BgrndRct4 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''BgrndRct5 Name.
    '''</summary>
    Friend WithEvents BgrndRct5 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''AvalonaGrid Name.
    '''</summary>
    Friend WithEvents AvalonaGrid As Global.System.Windows.Controls.Grid

    '''<summary>
    '''LH_A Name.
    '''</summary>
    Friend WithEvents LH_A As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''LH_A_Main Name.
    '''</summary>
    Friend WithEvents LH_A_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_0 Name.
    '''</summary>
    Friend WithEvents Path_0 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_1 Name.
    '''</summary>
    Friend WithEvents Path_1 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_2 Name.
    '''</summary>
    Friend WithEvents Path_2 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_A_Joint Name.
    '''</summary>
    Friend WithEvents LH_A_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse Name.
    '''</summary>
    Friend WithEvents Ellipse As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_10 Name.
    '''</summary>
    Friend WithEvents Ellipse_10 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_11 Name.
    '''</summary>
    Friend WithEvents Ellipse_11 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_12 Name.
    '''</summary>
    Friend WithEvents Ellipse_12 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_13 Name.
    '''</summary>
    Friend WithEvents Ellipse_13 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''LH_B Name.
    '''</summary>
    Friend WithEvents LH_B As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''LH_B_Main Name.
    '''</summary>
    Friend WithEvents LH_B_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_14 Name.
    '''</summary>
    Friend WithEvents Path_14 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_15 Name.
    '''</summary>
    Friend WithEvents Path_15 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_16 Name.
    '''</summary>
    Friend WithEvents Path_16 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_17 Name.
    '''</summary>
    Friend WithEvents Path_17 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_18 Name.
    '''</summary>
    Friend WithEvents Path_18 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_B_Joint Name.
    '''</summary>
    Friend WithEvents LH_B_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_19 Name.
    '''</summary>
    Friend WithEvents Ellipse_19 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_20 Name.
    '''</summary>
    Friend WithEvents Ellipse_20 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_21 Name.
    '''</summary>
    Friend WithEvents Ellipse_21 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_22 Name.
    '''</summary>
    Friend WithEvents Ellipse_22 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''LH_RoundGrooves Name.
    '''</summary>
    Friend WithEvents LH_RoundGrooves As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_23 Name.
    '''</summary>
    Friend WithEvents Path_23 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_24 Name.
    '''</summary>
    Friend WithEvents Path_24 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_25 Name.
    '''</summary>
    Friend WithEvents Path_25 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_26 Name.
    '''</summary>
    Friend WithEvents Path_26 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_27 Name.
    '''</summary>
    Friend WithEvents Path_27 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_28 Name.
    '''</summary>
    Friend WithEvents Path_28 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_29 Name.
    '''</summary>
    Friend WithEvents Path_29 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_30 Name.
    '''</summary>
    Friend WithEvents Path_30 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_Cross Name.
    '''</summary>
    Friend WithEvents LH_Cross As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_31 Name.
    '''</summary>
    Friend WithEvents Path_31 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_32 Name.
    '''</summary>
    Friend WithEvents Path_32 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_C_Main Name.
    '''</summary>
    Friend WithEvents LH_C_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_33 Name.
    '''</summary>
    Friend WithEvents Path_33 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_34 Name.
    '''</summary>
    Friend WithEvents Path_34 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_35 Name.
    '''</summary>
    Friend WithEvents Path_35 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_C_Joint Name.
    '''</summary>
    Friend WithEvents LH_C_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_36 Name.
    '''</summary>
    Friend WithEvents Ellipse_36 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_37 Name.
    '''</summary>
    Friend WithEvents Ellipse_37 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_38 Name.
    '''</summary>
    Friend WithEvents Ellipse_38 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_39 Name.
    '''</summary>
    Friend WithEvents Ellipse_39 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves Name.
    '''</summary>
    Friend WithEvents RoundGrooves As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_40 Name.
    '''</summary>
    Friend WithEvents Path_40 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_41 Name.
    '''</summary>
    Friend WithEvents Path_41 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_42 Name.
    '''</summary>
    Friend WithEvents Path_42 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_43 Name.
    '''</summary>
    Friend WithEvents Path_43 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_44 Name.
    '''</summary>
    Friend WithEvents Path_44 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_45 Name.
    '''</summary>
    Friend WithEvents Path_45 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_46 Name.
    '''</summary>
    Friend WithEvents Path_46 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_47 Name.
    '''</summary>
    Friend WithEvents Path_47 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross Name.
    '''</summary>
    Friend WithEvents Cross As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_48 Name.
    '''</summary>
    Friend WithEvents Path_48 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_49 Name.
    '''</summary>
    Friend WithEvents Path_49 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_Paw Name.
    '''</summary>
    Friend WithEvents LH_Paw As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_50 Name.
    '''</summary>
    Friend WithEvents Path_50 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_51 Name.
    '''</summary>
    Friend WithEvents Path_51 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_52 Name.
    '''</summary>
    Friend WithEvents Path_52 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_53 Name.
    '''</summary>
    Friend WithEvents Path_53 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LH_Paw_Joint Name.
    '''</summary>
    Friend WithEvents LH_Paw_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_54 Name.
    '''</summary>
    Friend WithEvents Ellipse_54 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_55 Name.
    '''</summary>
    Friend WithEvents Ellipse_55 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_56 Name.
    '''</summary>
    Friend WithEvents Ellipse_56 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_57 Name.
    '''</summary>
    Friend WithEvents Ellipse_57 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Notches Name.
    '''</summary>
    Friend WithEvents Notches As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_58 Name.
    '''</summary>
    Friend WithEvents Path_58 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_59 Name.
    '''</summary>
    Friend WithEvents Path_59 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_60 Name.
    '''</summary>
    Friend WithEvents Path_60 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_61 Name.
    '''</summary>
    Friend WithEvents Path_61 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_62 Name.
    '''</summary>
    Friend WithEvents Path_62 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_63 Name.
    '''</summary>
    Friend WithEvents Path_63 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_64 Name.
    '''</summary>
    Friend WithEvents Path_64 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_65 Name.
    '''</summary>
    Friend WithEvents Path_65 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_66 Name.
    '''</summary>
    Friend WithEvents Cross_66 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_67 Name.
    '''</summary>
    Friend WithEvents Path_67 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_68 Name.
    '''</summary>
    Friend WithEvents Path_68 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Section_A Name.
    '''</summary>
    Friend WithEvents Section_A As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Backbone1 Name.
    '''</summary>
    Friend WithEvents Backbone1 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_69 Name.
    '''</summary>
    Friend WithEvents Path_69 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_70 Name.
    '''</summary>
    Friend WithEvents Path_70 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_71 Name.
    '''</summary>
    Friend WithEvents Path_71 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_72 Name.
    '''</summary>
    Friend WithEvents Path_72 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_73 Name.
    '''</summary>
    Friend WithEvents Path_73 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_74 Name.
    '''</summary>
    Friend WithEvents Path_74 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_75 Name.
    '''</summary>
    Friend WithEvents Path_75 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_76 Name.
    '''</summary>
    Friend WithEvents Path_76 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Section_B Name.
    '''</summary>
    Friend WithEvents Section_B As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''LF_A_Main Name.
    '''</summary>
    Friend WithEvents LF_A_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''RF_A_Main Name.
    '''</summary>
    Friend WithEvents RF_A_Main As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_77 Name.
    '''</summary>
    Friend WithEvents Path_77 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''BlackEye Name.
    '''</summary>
    Friend WithEvents BlackEye As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_78 Name.
    '''</summary>
    Friend WithEvents Path_78 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_79 Name.
    '''</summary>
    Friend WithEvents Path_79 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_80 Name.
    '''</summary>
    Friend WithEvents Path_80 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_81 Name.
    '''</summary>
    Friend WithEvents Path_81 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_82 Name.
    '''</summary>
    Friend WithEvents Path_82 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_83 Name.
    '''</summary>
    Friend WithEvents Path_83 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_A_Joint Name.
    '''</summary>
    Friend WithEvents LF_A_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_84 Name.
    '''</summary>
    Friend WithEvents Ellipse_84 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_85 Name.
    '''</summary>
    Friend WithEvents Ellipse_85 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_86 Name.
    '''</summary>
    Friend WithEvents Ellipse_86 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_87 Name.
    '''</summary>
    Friend WithEvents Ellipse_87 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_88 Name.
    '''</summary>
    Friend WithEvents Ellipse_88 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''LF_B_Main Name.
    '''</summary>
    Friend WithEvents LF_B_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_89 Name.
    '''</summary>
    Friend WithEvents Path_89 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_90 Name.
    '''</summary>
    Friend WithEvents Path_90 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_91 Name.
    '''</summary>
    Friend WithEvents Path_91 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_92 Name.
    '''</summary>
    Friend WithEvents Path_92 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_C_Main Name.
    '''</summary>
    Friend WithEvents LF_C_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_93 Name.
    '''</summary>
    Friend WithEvents Path_93 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_94 Name.
    '''</summary>
    Friend WithEvents Path_94 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_95 Name.
    '''</summary>
    Friend WithEvents Path_95 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_Paw Name.
    '''</summary>
    Friend WithEvents LF_Paw As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_96 Name.
    '''</summary>
    Friend WithEvents Path_96 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_97 Name.
    '''</summary>
    Friend WithEvents Path_97 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_98 Name.
    '''</summary>
    Friend WithEvents Path_98 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_99 Name.
    '''</summary>
    Friend WithEvents Path_99 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_Paw_Joint Name.
    '''</summary>
    Friend WithEvents LF_Paw_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_100 Name.
    '''</summary>
    Friend WithEvents Ellipse_100 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_101 Name.
    '''</summary>
    Friend WithEvents Ellipse_101 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_102 Name.
    '''</summary>
    Friend WithEvents Ellipse_102 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Path_103 Name.
    '''</summary>
    Friend WithEvents Path_103 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Notches_104 Name.
    '''</summary>
    Friend WithEvents Notches_104 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_105 Name.
    '''</summary>
    Friend WithEvents Path_105 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_106 Name.
    '''</summary>
    Friend WithEvents Path_106 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_107 Name.
    '''</summary>
    Friend WithEvents Path_107 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_108 Name.
    '''</summary>
    Friend WithEvents Path_108 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_109 Name.
    '''</summary>
    Friend WithEvents Path_109 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_110 Name.
    '''</summary>
    Friend WithEvents Path_110 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_111 Name.
    '''</summary>
    Friend WithEvents Path_111 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_112 Name.
    '''</summary>
    Friend WithEvents Path_112 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_113 Name.
    '''</summary>
    Friend WithEvents Cross_113 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_114 Name.
    '''</summary>
    Friend WithEvents Path_114 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_115 Name.
    '''</summary>
    Friend WithEvents Path_115 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_C_Joint Name.
    '''</summary>
    Friend WithEvents LF_C_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_116 Name.
    '''</summary>
    Friend WithEvents Ellipse_116 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_117 Name.
    '''</summary>
    Friend WithEvents Ellipse_117 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Path_118 Name.
    '''</summary>
    Friend WithEvents Path_118 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Ellipse_119 Name.
    '''</summary>
    Friend WithEvents Ellipse_119 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_120 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_120 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_121 Name.
    '''</summary>
    Friend WithEvents Path_121 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_122 Name.
    '''</summary>
    Friend WithEvents Path_122 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_123 Name.
    '''</summary>
    Friend WithEvents Path_123 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_124 Name.
    '''</summary>
    Friend WithEvents Path_124 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_125 Name.
    '''</summary>
    Friend WithEvents Path_125 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_126 Name.
    '''</summary>
    Friend WithEvents Path_126 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_127 Name.
    '''</summary>
    Friend WithEvents Path_127 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_128 Name.
    '''</summary>
    Friend WithEvents Path_128 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_129 Name.
    '''</summary>
    Friend WithEvents Cross_129 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_130 Name.
    '''</summary>
    Friend WithEvents Path_130 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_131 Name.
    '''</summary>
    Friend WithEvents Path_131 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''LF_B_Joint Name.
    '''</summary>
    Friend WithEvents LF_B_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_132 Name.
    '''</summary>
    Friend WithEvents Ellipse_132 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_133 Name.
    '''</summary>
    Friend WithEvents Ellipse_133 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_134 Name.
    '''</summary>
    Friend WithEvents Ellipse_134 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_135 Name.
    '''</summary>
    Friend WithEvents Ellipse_135 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_136 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_136 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_137 Name.
    '''</summary>
    Friend WithEvents Path_137 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_138 Name.
    '''</summary>
    Friend WithEvents Path_138 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_139 Name.
    '''</summary>
    Friend WithEvents Path_139 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_140 Name.
    '''</summary>
    Friend WithEvents Path_140 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_141 Name.
    '''</summary>
    Friend WithEvents Path_141 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_142 Name.
    '''</summary>
    Friend WithEvents Path_142 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_143 Name.
    '''</summary>
    Friend WithEvents Path_143 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_144 Name.
    '''</summary>
    Friend WithEvents Path_144 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_145 Name.
    '''</summary>
    Friend WithEvents Cross_145 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_146 Name.
    '''</summary>
    Friend WithEvents Path_146 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_147 Name.
    '''</summary>
    Friend WithEvents Path_147 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Backbone_A Name.
    '''</summary>
    Friend WithEvents Backbone_A As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Backbone2 Name.
    '''</summary>
    Friend WithEvents Backbone2 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_148 Name.
    '''</summary>
    Friend WithEvents Path_148 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_149 Name.
    '''</summary>
    Friend WithEvents Path_149 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_150 Name.
    '''</summary>
    Friend WithEvents Path_150 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_151 Name.
    '''</summary>
    Friend WithEvents Path_151 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_152 Name.
    '''</summary>
    Friend WithEvents Path_152 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_153 Name.
    '''</summary>
    Friend WithEvents Path_153 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''BackboneJoint Name.
    '''</summary>
    Friend WithEvents BackboneJoint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_154 Name.
    '''</summary>
    Friend WithEvents Ellipse_154 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_155 Name.
    '''</summary>
    Friend WithEvents Ellipse_155 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_156 Name.
    '''</summary>
    Friend WithEvents Ellipse_156 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_157 Name.
    '''</summary>
    Friend WithEvents Ellipse_157 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_158 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_158 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_159 Name.
    '''</summary>
    Friend WithEvents Path_159 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_160 Name.
    '''</summary>
    Friend WithEvents Path_160 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_161 Name.
    '''</summary>
    Friend WithEvents Path_161 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_162 Name.
    '''</summary>
    Friend WithEvents Path_162 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_163 Name.
    '''</summary>
    Friend WithEvents Path_163 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_164 Name.
    '''</summary>
    Friend WithEvents Path_164 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_165 Name.
    '''</summary>
    Friend WithEvents Path_165 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_166 Name.
    '''</summary>
    Friend WithEvents Path_166 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_167 Name.
    '''</summary>
    Friend WithEvents Cross_167 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_168 Name.
    '''</summary>
    Friend WithEvents Path_168 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_169 Name.
    '''</summary>
    Friend WithEvents Path_169 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_A_Main_170 Name.
    '''</summary>
    Friend WithEvents RF_A_Main_170 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''RF_A_Main_171 Name.
    '''</summary>
    Friend WithEvents RF_A_Main_171 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Ellipse_172 Name.
    '''</summary>
    Friend WithEvents Ellipse_172 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Path_173 Name.
    '''</summary>
    Friend WithEvents Path_173 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''BlackEye_174 Name.
    '''</summary>
    Friend WithEvents BlackEye_174 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_175 Name.
    '''</summary>
    Friend WithEvents Path_175 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_176 Name.
    '''</summary>
    Friend WithEvents Path_176 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_177 Name.
    '''</summary>
    Friend WithEvents Path_177 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_178 Name.
    '''</summary>
    Friend WithEvents Path_178 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_179 Name.
    '''</summary>
    Friend WithEvents Path_179 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''ML_Label Name.
    '''</summary>
    Friend WithEvents ML_Label As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''RedLights Name.
    '''</summary>
    Friend WithEvents RedLights As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_180 Name.
    '''</summary>
    Friend WithEvents Path_180 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_181 Name.
    '''</summary>
    Friend WithEvents Path_181 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_182 Name.
    '''</summary>
    Friend WithEvents Path_182 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_183 Name.
    '''</summary>
    Friend WithEvents Path_183 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_A_Joint Name.
    '''</summary>
    Friend WithEvents RF_A_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_184 Name.
    '''</summary>
    Friend WithEvents Ellipse_184 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_185 Name.
    '''</summary>
    Friend WithEvents Ellipse_185 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_186 Name.
    '''</summary>
    Friend WithEvents Ellipse_186 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_187 Name.
    '''</summary>
    Friend WithEvents Ellipse_187 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_188 Name.
    '''</summary>
    Friend WithEvents Ellipse_188 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Notches_189 Name.
    '''</summary>
    Friend WithEvents Notches_189 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_190 Name.
    '''</summary>
    Friend WithEvents Path_190 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_191 Name.
    '''</summary>
    Friend WithEvents Path_191 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_192 Name.
    '''</summary>
    Friend WithEvents Path_192 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_193 Name.
    '''</summary>
    Friend WithEvents Path_193 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_194 Name.
    '''</summary>
    Friend WithEvents Path_194 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_195 Name.
    '''</summary>
    Friend WithEvents Path_195 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_196 Name.
    '''</summary>
    Friend WithEvents Path_196 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_197 Name.
    '''</summary>
    Friend WithEvents Path_197 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_198 Name.
    '''</summary>
    Friend WithEvents Cross_198 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_199 Name.
    '''</summary>
    Friend WithEvents Path_199 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_200 Name.
    '''</summary>
    Friend WithEvents Path_200 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_B_Main Name.
    '''</summary>
    Friend WithEvents RF_B_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_201 Name.
    '''</summary>
    Friend WithEvents Path_201 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RedLabel Name.
    '''</summary>
    Friend WithEvents RedLabel As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_202 Name.
    '''</summary>
    Friend WithEvents Path_202 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_203 Name.
    '''</summary>
    Friend WithEvents Path_203 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_204 Name.
    '''</summary>
    Friend WithEvents Path_204 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''WPF_Label Name.
    '''</summary>
    Friend WithEvents WPF_Label As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_205 Name.
    '''</summary>
    Friend WithEvents Path_205 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_206 Name.
    '''</summary>
    Friend WithEvents Path_206 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_207 Name.
    '''</summary>
    Friend WithEvents Path_207 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_208 Name.
    '''</summary>
    Friend WithEvents Path_208 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_209 Name.
    '''</summary>
    Friend WithEvents Path_209 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_210 Name.
    '''</summary>
    Friend WithEvents Path_210 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_C_Main Name.
    '''</summary>
    Friend WithEvents RF_C_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_211 Name.
    '''</summary>
    Friend WithEvents Path_211 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_212 Name.
    '''</summary>
    Friend WithEvents Path_212 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RedLabel_213 Name.
    '''</summary>
    Friend WithEvents RedLabel_213 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_214 Name.
    '''</summary>
    Friend WithEvents Path_214 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_215 Name.
    '''</summary>
    Friend WithEvents Path_215 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_216 Name.
    '''</summary>
    Friend WithEvents Path_216 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_Paw Name.
    '''</summary>
    Friend WithEvents RF_Paw As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_217 Name.
    '''</summary>
    Friend WithEvents Path_217 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_218 Name.
    '''</summary>
    Friend WithEvents Path_218 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_219 Name.
    '''</summary>
    Friend WithEvents Path_219 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_220 Name.
    '''</summary>
    Friend WithEvents Path_220 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_221 Name.
    '''</summary>
    Friend WithEvents Path_221 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_Paw_Joint Name.
    '''</summary>
    Friend WithEvents RF_Paw_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_222 Name.
    '''</summary>
    Friend WithEvents Ellipse_222 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_223 Name.
    '''</summary>
    Friend WithEvents Ellipse_223 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_224 Name.
    '''</summary>
    Friend WithEvents Ellipse_224 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Path_225 Name.
    '''</summary>
    Friend WithEvents Path_225 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Notches_226 Name.
    '''</summary>
    Friend WithEvents Notches_226 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_227 Name.
    '''</summary>
    Friend WithEvents Path_227 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_228 Name.
    '''</summary>
    Friend WithEvents Path_228 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_229 Name.
    '''</summary>
    Friend WithEvents Path_229 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_230 Name.
    '''</summary>
    Friend WithEvents Path_230 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_231 Name.
    '''</summary>
    Friend WithEvents Path_231 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_232 Name.
    '''</summary>
    Friend WithEvents Path_232 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_233 Name.
    '''</summary>
    Friend WithEvents Path_233 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_234 Name.
    '''</summary>
    Friend WithEvents Path_234 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_235 Name.
    '''</summary>
    Friend WithEvents Cross_235 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_236 Name.
    '''</summary>
    Friend WithEvents Path_236 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_237 Name.
    '''</summary>
    Friend WithEvents Path_237 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_C_Joint Name.
    '''</summary>
    Friend WithEvents RF_C_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_238 Name.
    '''</summary>
    Friend WithEvents Ellipse_238 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_239 Name.
    '''</summary>
    Friend WithEvents Ellipse_239 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Path_240 Name.
    '''</summary>
    Friend WithEvents Path_240 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Ellipse_241 Name.
    '''</summary>
    Friend WithEvents Ellipse_241 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_242 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_242 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_243 Name.
    '''</summary>
    Friend WithEvents Path_243 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_244 Name.
    '''</summary>
    Friend WithEvents Path_244 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_245 Name.
    '''</summary>
    Friend WithEvents Path_245 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_246 Name.
    '''</summary>
    Friend WithEvents Path_246 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_247 Name.
    '''</summary>
    Friend WithEvents Path_247 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_248 Name.
    '''</summary>
    Friend WithEvents Path_248 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_249 Name.
    '''</summary>
    Friend WithEvents Path_249 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_250 Name.
    '''</summary>
    Friend WithEvents Path_250 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_251 Name.
    '''</summary>
    Friend WithEvents Cross_251 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_252 Name.
    '''</summary>
    Friend WithEvents Path_252 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_253 Name.
    '''</summary>
    Friend WithEvents Path_253 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RF_B_Joint Name.
    '''</summary>
    Friend WithEvents RF_B_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_254 Name.
    '''</summary>
    Friend WithEvents Ellipse_254 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_255 Name.
    '''</summary>
    Friend WithEvents Ellipse_255 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_256 Name.
    '''</summary>
    Friend WithEvents Ellipse_256 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_257 Name.
    '''</summary>
    Friend WithEvents Ellipse_257 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_258 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_258 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_259 Name.
    '''</summary>
    Friend WithEvents Path_259 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_260 Name.
    '''</summary>
    Friend WithEvents Path_260 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_261 Name.
    '''</summary>
    Friend WithEvents Path_261 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_262 Name.
    '''</summary>
    Friend WithEvents Path_262 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_263 Name.
    '''</summary>
    Friend WithEvents Path_263 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_264 Name.
    '''</summary>
    Friend WithEvents Path_264 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_265 Name.
    '''</summary>
    Friend WithEvents Path_265 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_266 Name.
    '''</summary>
    Friend WithEvents Path_266 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_267 Name.
    '''</summary>
    Friend WithEvents Cross_267 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_268 Name.
    '''</summary>
    Friend WithEvents Path_268 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_269 Name.
    '''</summary>
    Friend WithEvents Path_269 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_A Name.
    '''</summary>
    Friend WithEvents RH_A As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''RH_A_Main Name.
    '''</summary>
    Friend WithEvents RH_A_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_270 Name.
    '''</summary>
    Friend WithEvents Path_270 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_271 Name.
    '''</summary>
    Friend WithEvents Path_271 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_272 Name.
    '''</summary>
    Friend WithEvents Path_272 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_273 Name.
    '''</summary>
    Friend WithEvents Path_273 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_274 Name.
    '''</summary>
    Friend WithEvents Path_274 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Avalona_Label_275 Name.
    '''</summary>
    Friend WithEvents Avalona_Label_275 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_276 Name.
    '''</summary>
    Friend WithEvents Path_276 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_277 Name.
    '''</summary>
    Friend WithEvents Path_277 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_278 Name.
    '''</summary>
    Friend WithEvents Path_278 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_279 Name.
    '''</summary>
    Friend WithEvents Path_279 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_280 Name.
    '''</summary>
    Friend WithEvents Path_280 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_281 Name.
    '''</summary>
    Friend WithEvents Path_281 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_282 Name.
    '''</summary>
    Friend WithEvents Path_282 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_283 Name.
    '''</summary>
    Friend WithEvents Path_283 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_284 Name.
    '''</summary>
    Friend WithEvents Path_284 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_285 Name.
    '''</summary>
    Friend WithEvents Path_285 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_A_Joint Name.
    '''</summary>
    Friend WithEvents RH_A_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_286 Name.
    '''</summary>
    Friend WithEvents Ellipse_286 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_287 Name.
    '''</summary>
    Friend WithEvents Ellipse_287 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_288 Name.
    '''</summary>
    Friend WithEvents Ellipse_288 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_289 Name.
    '''</summary>
    Friend WithEvents Ellipse_289 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_290 Name.
    '''</summary>
    Friend WithEvents Ellipse_290 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Notches_291 Name.
    '''</summary>
    Friend WithEvents Notches_291 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_292 Name.
    '''</summary>
    Friend WithEvents Path_292 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_293 Name.
    '''</summary>
    Friend WithEvents Path_293 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_294 Name.
    '''</summary>
    Friend WithEvents Path_294 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_295 Name.
    '''</summary>
    Friend WithEvents Path_295 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_296 Name.
    '''</summary>
    Friend WithEvents Path_296 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_297 Name.
    '''</summary>
    Friend WithEvents Path_297 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_298 Name.
    '''</summary>
    Friend WithEvents Path_298 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_299 Name.
    '''</summary>
    Friend WithEvents Path_299 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_300 Name.
    '''</summary>
    Friend WithEvents Cross_300 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_301 Name.
    '''</summary>
    Friend WithEvents Path_301 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_302 Name.
    '''</summary>
    Friend WithEvents Path_302 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_B Name.
    '''</summary>
    Friend WithEvents RH_B As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''RH_B_Main Name.
    '''</summary>
    Friend WithEvents RH_B_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_303 Name.
    '''</summary>
    Friend WithEvents Path_303 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RedLights_304 Name.
    '''</summary>
    Friend WithEvents RedLights_304 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_305 Name.
    '''</summary>
    Friend WithEvents Path_305 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_306 Name.
    '''</summary>
    Friend WithEvents Path_306 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_307 Name.
    '''</summary>
    Friend WithEvents Path_307 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_308 Name.
    '''</summary>
    Friend WithEvents Path_308 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_309 Name.
    '''</summary>
    Friend WithEvents Path_309 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_310 Name.
    '''</summary>
    Friend WithEvents Path_310 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_311 Name.
    '''</summary>
    Friend WithEvents Path_311 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_B_Joint Name.
    '''</summary>
    Friend WithEvents RH_B_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_312 Name.
    '''</summary>
    Friend WithEvents Ellipse_312 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_313 Name.
    '''</summary>
    Friend WithEvents Ellipse_313 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_314 Name.
    '''</summary>
    Friend WithEvents Ellipse_314 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_315 Name.
    '''</summary>
    Friend WithEvents Ellipse_315 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RH_RoundGrooves Name.
    '''</summary>
    Friend WithEvents RH_RoundGrooves As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_316 Name.
    '''</summary>
    Friend WithEvents Path_316 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_317 Name.
    '''</summary>
    Friend WithEvents Path_317 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_318 Name.
    '''</summary>
    Friend WithEvents Path_318 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_319 Name.
    '''</summary>
    Friend WithEvents Path_319 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_320 Name.
    '''</summary>
    Friend WithEvents Path_320 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_321 Name.
    '''</summary>
    Friend WithEvents Path_321 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_322 Name.
    '''</summary>
    Friend WithEvents Path_322 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_323 Name.
    '''</summary>
    Friend WithEvents Path_323 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_Cross Name.
    '''</summary>
    Friend WithEvents RH_Cross As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_324 Name.
    '''</summary>
    Friend WithEvents Path_324 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_325 Name.
    '''</summary>
    Friend WithEvents Path_325 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_C_Main Name.
    '''</summary>
    Friend WithEvents RH_C_Main As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_326 Name.
    '''</summary>
    Friend WithEvents Path_326 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RedLabel_327 Name.
    '''</summary>
    Friend WithEvents RedLabel_327 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_328 Name.
    '''</summary>
    Friend WithEvents Path_328 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_329 Name.
    '''</summary>
    Friend WithEvents Path_329 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''ML_Label_330 Name.
    '''</summary>
    Friend WithEvents ML_Label_330 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_331 Name.
    '''</summary>
    Friend WithEvents Path_331 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_332 Name.
    '''</summary>
    Friend WithEvents Path_332 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_333 Name.
    '''</summary>
    Friend WithEvents Path_333 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_334 Name.
    '''</summary>
    Friend WithEvents Path_334 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_335 Name.
    '''</summary>
    Friend WithEvents Path_335 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_C_Joint Name.
    '''</summary>
    Friend WithEvents RH_C_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_336 Name.
    '''</summary>
    Friend WithEvents Ellipse_336 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_337 Name.
    '''</summary>
    Friend WithEvents Ellipse_337 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_338 Name.
    '''</summary>
    Friend WithEvents Ellipse_338 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_339 Name.
    '''</summary>
    Friend WithEvents Ellipse_339 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''RoundGrooves_340 Name.
    '''</summary>
    Friend WithEvents RoundGrooves_340 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_341 Name.
    '''</summary>
    Friend WithEvents Path_341 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_342 Name.
    '''</summary>
    Friend WithEvents Path_342 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_343 Name.
    '''</summary>
    Friend WithEvents Path_343 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_344 Name.
    '''</summary>
    Friend WithEvents Path_344 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_345 Name.
    '''</summary>
    Friend WithEvents Path_345 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_346 Name.
    '''</summary>
    Friend WithEvents Path_346 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_347 Name.
    '''</summary>
    Friend WithEvents Path_347 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_348 Name.
    '''</summary>
    Friend WithEvents Path_348 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_349 Name.
    '''</summary>
    Friend WithEvents Cross_349 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_350 Name.
    '''</summary>
    Friend WithEvents Path_350 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_351 Name.
    '''</summary>
    Friend WithEvents Path_351 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_Paw Name.
    '''</summary>
    Friend WithEvents RH_Paw As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_352 Name.
    '''</summary>
    Friend WithEvents Path_352 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_353 Name.
    '''</summary>
    Friend WithEvents Path_353 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_354 Name.
    '''</summary>
    Friend WithEvents Path_354 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_355 Name.
    '''</summary>
    Friend WithEvents Path_355 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_356 Name.
    '''</summary>
    Friend WithEvents Path_356 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''RH_Paw_Joint Name.
    '''</summary>
    Friend WithEvents RH_Paw_Joint As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Ellipse_357 Name.
    '''</summary>
    Friend WithEvents Ellipse_357 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_358 Name.
    '''</summary>
    Friend WithEvents Ellipse_358 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_359 Name.
    '''</summary>
    Friend WithEvents Ellipse_359 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Ellipse_360 Name.
    '''</summary>
    Friend WithEvents Ellipse_360 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''Notches_361 Name.
    '''</summary>
    Friend WithEvents Notches_361 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_362 Name.
    '''</summary>
    Friend WithEvents Path_362 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_363 Name.
    '''</summary>
    Friend WithEvents Path_363 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_364 Name.
    '''</summary>
    Friend WithEvents Path_364 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_365 Name.
    '''</summary>
    Friend WithEvents Path_365 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_366 Name.
    '''</summary>
    Friend WithEvents Path_366 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_367 Name.
    '''</summary>
    Friend WithEvents Path_367 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_368 Name.
    '''</summary>
    Friend WithEvents Path_368 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_369 Name.
    '''</summary>
    Friend WithEvents Path_369 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Cross_370 Name.
    '''</summary>
    Friend WithEvents Cross_370 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''Path_371 Name.
    '''</summary>
    Friend WithEvents Path_371 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_372 Name.
    '''</summary>
    Friend WithEvents Path_372 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Treadmill Name.
    '''</summary>
    Friend WithEvents Treadmill As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''BlackTread Name.
    '''</summary>
    Friend WithEvents BlackTread As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TreadGrey Name.
    '''</summary>
    Friend WithEvents TreadGrey As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_Circles Name.
    '''</summary>
    Friend WithEvents TM_Circles As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''TM_C6 Name.
    '''</summary>
    Friend WithEvents TM_C6 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TM_C5 Name.
    '''</summary>
    Friend WithEvents TM_C5 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TM_C4 Name.
    '''</summary>
    Friend WithEvents TM_C4 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TR_Rct1 Name.
    '''</summary>
    Friend WithEvents TR_Rct1 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''TR_Rct2 Name.
    '''</summary>
    Friend WithEvents TR_Rct2 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''TM_C3 Name.
    '''</summary>
    Friend WithEvents TM_C3 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TM_C2 Name.
    '''</summary>
    Friend WithEvents TM_C2 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TM_C1 Name.
    '''</summary>
    Friend WithEvents TM_C1 As Global.System.Windows.Shapes.Ellipse

    '''<summary>
    '''TM_Part1 Name.
    '''</summary>
    Friend WithEvents TM_Part1 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_Part1Shdw Name.
    '''</summary>
    Friend WithEvents TM_Part1Shdw As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path1 Name.
    '''</summary>
    Friend WithEvents Path1 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_Part1Shine Name.
    '''</summary>
    Friend WithEvents TM_Part1Shine As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_Inner Name.
    '''</summary>
    Friend WithEvents TM_Inner As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Notches1 Name.
    '''</summary>
    Friend WithEvents Notches1 As Global.System.Windows.Controls.Viewbox

    '''<summary>
    '''TM_N9 Name.
    '''</summary>
    Friend WithEvents TM_N9 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N8 Name.
    '''</summary>
    Friend WithEvents TM_N8 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N7 Name.
    '''</summary>
    Friend WithEvents TM_N7 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N6 Name.
    '''</summary>
    Friend WithEvents TM_N6 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N5 Name.
    '''</summary>
    Friend WithEvents TM_N5 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N4 Name.
    '''</summary>
    Friend WithEvents TM_N4 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''TM_N3 Name.
    '''</summary>
    Friend WithEvents TM_N3 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_26 Name.
    '''</summary>
    Friend WithEvents Rectangle_26 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_87 Name.
    '''</summary>
    Friend WithEvents Path_87 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_88 Name.
    '''</summary>
    Friend WithEvents Path_88 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_29 Name.
    '''</summary>
    Friend WithEvents Rectangle_29 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_100 Name.
    '''</summary>
    Friend WithEvents Path_100 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_31 Name.
    '''</summary>
    Friend WithEvents Rectangle_31 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_101 Name.
    '''</summary>
    Friend WithEvents Path_101 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_102 Name.
    '''</summary>
    Friend WithEvents Path_102 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_34 Name.
    '''</summary>
    Friend WithEvents Rectangle_34 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_104 Name.
    '''</summary>
    Friend WithEvents Path_104 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_113 Name.
    '''</summary>
    Friend WithEvents Path_113 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_37 Name.
    '''</summary>
    Friend WithEvents Rectangle_37 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_116 Name.
    '''</summary>
    Friend WithEvents Path_116 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_117 Name.
    '''</summary>
    Friend WithEvents Path_117 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_119 Name.
    '''</summary>
    Friend WithEvents Path_119 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_41 Name.
    '''</summary>
    Friend WithEvents Rectangle_41 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_120 Name.
    '''</summary>
    Friend WithEvents Path_120 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_129 Name.
    '''</summary>
    Friend WithEvents Path_129 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_132 Name.
    '''</summary>
    Friend WithEvents Path_132 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_133 Name.
    '''</summary>
    Friend WithEvents Path_133 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_134 Name.
    '''</summary>
    Friend WithEvents Path_134 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_135 Name.
    '''</summary>
    Friend WithEvents Path_135 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_136 Name.
    '''</summary>
    Friend WithEvents Path_136 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_49 Name.
    '''</summary>
    Friend WithEvents Rectangle_49 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_145 Name.
    '''</summary>
    Friend WithEvents Path_145 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_154 Name.
    '''</summary>
    Friend WithEvents Path_154 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_52 Name.
    '''</summary>
    Friend WithEvents Rectangle_52 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_155 Name.
    '''</summary>
    Friend WithEvents Path_155 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_156 Name.
    '''</summary>
    Friend WithEvents Path_156 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_55 Name.
    '''</summary>
    Friend WithEvents Rectangle_55 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_157 Name.
    '''</summary>
    Friend WithEvents Path_157 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_57 Name.
    '''</summary>
    Friend WithEvents Rectangle_57 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_158 Name.
    '''</summary>
    Friend WithEvents Path_158 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_167 Name.
    '''</summary>
    Friend WithEvents Path_167 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_60 Name.
    '''</summary>
    Friend WithEvents Rectangle_60 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_170 Name.
    '''</summary>
    Friend WithEvents Path_170 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_171 Name.
    '''</summary>
    Friend WithEvents Path_171 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_63 Name.
    '''</summary>
    Friend WithEvents Rectangle_63 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_172 Name.
    '''</summary>
    Friend WithEvents Path_172 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_174 Name.
    '''</summary>
    Friend WithEvents Path_174 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_66 Name.
    '''</summary>
    Friend WithEvents Rectangle_66 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_184 Name.
    '''</summary>
    Friend WithEvents Path_184 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_185 Name.
    '''</summary>
    Friend WithEvents Path_185 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_69 Name.
    '''</summary>
    Friend WithEvents Rectangle_69 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_186 Name.
    '''</summary>
    Friend WithEvents Path_186 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_187 Name.
    '''</summary>
    Friend WithEvents Path_187 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_188 Name.
    '''</summary>
    Friend WithEvents Path_188 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_189 Name.
    '''</summary>
    Friend WithEvents Path_189 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_198 Name.
    '''</summary>
    Friend WithEvents Path_198 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_213 Name.
    '''</summary>
    Friend WithEvents Path_213 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_222 Name.
    '''</summary>
    Friend WithEvents Path_222 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_223 Name.
    '''</summary>
    Friend WithEvents Path_223 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_224 Name.
    '''</summary>
    Friend WithEvents Path_224 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_79 Name.
    '''</summary>
    Friend WithEvents Rectangle_79 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_226 Name.
    '''</summary>
    Friend WithEvents Path_226 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_235 Name.
    '''</summary>
    Friend WithEvents Path_235 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_238 Name.
    '''</summary>
    Friend WithEvents Path_238 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_239 Name.
    '''</summary>
    Friend WithEvents Path_239 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_241 Name.
    '''</summary>
    Friend WithEvents Path_241 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_242 Name.
    '''</summary>
    Friend WithEvents Path_242 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_251 Name.
    '''</summary>
    Friend WithEvents Path_251 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_87 Name.
    '''</summary>
    Friend WithEvents Rectangle_87 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_254 Name.
    '''</summary>
    Friend WithEvents Path_254 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_255 Name.
    '''</summary>
    Friend WithEvents Path_255 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_256 Name.
    '''</summary>
    Friend WithEvents Path_256 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_257 Name.
    '''</summary>
    Friend WithEvents Path_257 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_258 Name.
    '''</summary>
    Friend WithEvents Path_258 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_267 Name.
    '''</summary>
    Friend WithEvents Path_267 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_275 Name.
    '''</summary>
    Friend WithEvents Path_275 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_286 Name.
    '''</summary>
    Friend WithEvents Path_286 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_287 Name.
    '''</summary>
    Friend WithEvents Path_287 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_288 Name.
    '''</summary>
    Friend WithEvents Path_288 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_289 Name.
    '''</summary>
    Friend WithEvents Path_289 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_290 Name.
    '''</summary>
    Friend WithEvents Path_290 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_100 Name.
    '''</summary>
    Friend WithEvents Rectangle_100 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_291 Name.
    '''</summary>
    Friend WithEvents Path_291 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_300 Name.
    '''</summary>
    Friend WithEvents Path_300 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_304 Name.
    '''</summary>
    Friend WithEvents Path_304 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_312 Name.
    '''</summary>
    Friend WithEvents Path_312 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_313 Name.
    '''</summary>
    Friend WithEvents Path_313 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_314 Name.
    '''</summary>
    Friend WithEvents Path_314 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_315 Name.
    '''</summary>
    Friend WithEvents Path_315 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_327 Name.
    '''</summary>
    Friend WithEvents Path_327 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_330 Name.
    '''</summary>
    Friend WithEvents Path_330 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_110 Name.
    '''</summary>
    Friend WithEvents Rectangle_110 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_336 Name.
    '''</summary>
    Friend WithEvents Path_336 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_112 Name.
    '''</summary>
    Friend WithEvents Rectangle_112 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_337 Name.
    '''</summary>
    Friend WithEvents Path_337 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_338 Name.
    '''</summary>
    Friend WithEvents Path_338 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_115 Name.
    '''</summary>
    Friend WithEvents Rectangle_115 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_339 Name.
    '''</summary>
    Friend WithEvents Path_339 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Path_340 Name.
    '''</summary>
    Friend WithEvents Path_340 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''Rectangle_118 Name.
    '''</summary>
    Friend WithEvents Rectangle_118 As Global.System.Windows.Shapes.Rectangle

    '''<summary>
    '''Path_349 Name.
    '''</summary>
    Friend WithEvents Path_349 As Global.System.Windows.Shapes.Path

    '''<summary>
    '''MLabsLogo1 Name.
    '''</summary>
    Friend WithEvents MLabsLogo1 As Global.System.Windows.Controls.Viewbox

End Class

Option Strict On
Option Explicit On


Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DrawGradientEntry() As String
            Get
                Return CType(Me("DrawGradientEntry"),String)
            End Get
            Set
                Me("DrawGradientEntry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75000")>  _
        Public Property MaxPressure() As Double
            Get
                Return CType(Me("MaxPressure"),Double)
            End Get
            Set
                Me("MaxPressure") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLicense() As Boolean
            Get
                Return CType(Me("AutoLicense"),Boolean)
            End Get
            Set
                Me("AutoLicense") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property recirculatedAirwayLimit() As Integer
            Get
                Return CType(Me("recirculatedAirwayLimit"),Integer)
            End Get
            Set
                Me("recirculatedAirwayLimit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property SnapTolerance() As Single
            Get
                Return CType(Me("SnapTolerance"),Single)
            End Get
            Set
                Me("SnapTolerance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10, 10")>  _
        Public Property tempPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("tempPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("tempPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posCol() As Global.System.Drawing.Point
            Get
                Return CType(Me("posCol"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posCol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posRef() As Global.System.Drawing.Point
            Get
                Return CType(Me("posRef"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posRef") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posPreset() As Global.System.Drawing.Point
            Get
                Return CType(Me("posPreset"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posPreset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posError() As Global.System.Drawing.Point
            Get
                Return CType(Me("posError"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posError") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property posSelect() As Global.System.Drawing.Point
            Get
                Return CType(Me("posSelect"),Global.System.Drawing.Point)
            End Get
            Set
                Me("posSelect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TextRenderType() As Integer
            Get
                Return CType(Me("TextRenderType"),Integer)
            End Get
            Set
                Me("TextRenderType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property RampRadius() As Single
            Get
                Return CType(Me("RampRadius"),Single)
            End Get
            Set
                Me("RampRadius") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property RampSegments() As Integer
            Get
                Return CType(Me("RampSegments"),Integer)
            End Get
            Set
                Me("RampSegments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RampBearing() As Single
            Get
                Return CType(Me("RampBearing"),Single)
            End Get
            Set
                Me("RampBearing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-12.5")>  _
        Public Property RampGradient() As Single
            Get
                Return CType(Me("RampGradient"),Single)
            End Get
            Set
                Me("RampGradient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property RampStraight() As Single
            Get
                Return CType(Me("RampStraight"),Single)
            End Get
            Set
                Me("RampStraight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property RampHeight() As Single
            Get
                Return CType(Me("RampHeight"),Single)
            End Get
            Set
                Me("RampHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property RampStraight2() As Single
            Get
                Return CType(Me("RampStraight2"),Single)
            End Get
            Set
                Me("RampStraight2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property RampRadius2() As Single
            Get
                Return CType(Me("RampRadius2"),Single)
            End Get
            Set
                Me("RampRadius2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RampSlopeType() As Integer
            Get
                Return CType(Me("RampSlopeType"),Integer)
            End Get
            Set
                Me("RampSlopeType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RampGradientUse() As Single
            Get
                Return CType(Me("RampGradientUse"),Single)
            End Get
            Set
                Me("RampGradientUse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property dlgSmokeLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("dlgSmokeLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("dlgSmokeLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SplineDist() As Single
            Get
                Return CType(Me("SplineDist"),Single)
            End Get
            Set
                Me("SplineDist") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SplineFilter() As Boolean
            Get
                Return CType(Me("SplineFilter"),Boolean)
            End Get
            Set
                Me("SplineFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property maxFrameRateActive() As Integer
            Get
                Return CType(Me("maxFrameRateActive"),Integer)
            End Get
            Set
                Me("maxFrameRateActive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property maxFrameRateInActive() As Integer
            Get
                Return CType(Me("maxFrameRateInActive"),Integer)
            End Get
            Set
                Me("maxFrameRateInActive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property StripTopPos() As Integer
            Get
                Return CType(Me("StripTopPos"),Integer)
            End Get
            Set
                Me("StripTopPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property StripSidePos() As Integer
            Get
                Return CType(Me("StripSidePos"),Integer)
            End Get
            Set
                Me("StripSidePos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StripTopVis() As Boolean
            Get
                Return CType(Me("StripTopVis"),Boolean)
            End Get
            Set
                Me("StripTopVis") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StripSideVis() As Boolean
            Get
                Return CType(Me("StripSideVis"),Boolean)
            End Get
            Set
                Me("StripSideVis") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TxtToFront() As Boolean
            Get
                Return CType(Me("TxtToFront"),Boolean)
            End Get
            Set
                Me("TxtToFront") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial Unicode MS")>  _
        Public Property TextFont() As String
            Get
                Return CType(Me("TextFont"),String)
            End Get
            Set
                Me("TextFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HideTextWhileRotating() As Boolean
            Get
                Return CType(Me("HideTextWhileRotating"),Boolean)
            End Get
            Set
                Me("HideTextWhileRotating") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property useMassFlow() As Boolean
            Get
                Return CType(Me("useMassFlow"),Boolean)
            End Get
            Set
                Me("useMassFlow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property languageUser() As Integer
            Get
                Return CType(Me("languageUser"),Integer)
            End Get
            Set
                Me("languageUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property showThickLines() As Boolean
            Get
                Return CType(Me("showThickLines"),Boolean)
            End Get
            Set
                Me("showThickLines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property printWhiteBackGround() As Boolean
            Get
                Return CType(Me("printWhiteBackGround"),Boolean)
            End Get
            Set
                Me("printWhiteBackGround") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property rotationDamping() As Boolean
            Get
                Return CType(Me("rotationDamping"),Boolean)
            End Get
            Set
                Me("rotationDamping") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property rotationDampingAmount() As Single
            Get
                Return CType(Me("rotationDampingAmount"),Single)
            End Get
            Set
                Me("rotationDampingAmount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkEnableBinding() As Boolean
            Get
                Return CType(Me("FilterChkEnableBinding"),Boolean)
            End Get
            Set
                Me("FilterChkEnableBinding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkEnableSimplify() As Boolean
            Get
                Return CType(Me("FilterChkEnableSimplify"),Boolean)
            End Get
            Set
                Me("FilterChkEnableSimplify") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property FilterNmTxtA() As Decimal
            Get
                Return CType(Me("FilterNmTxtA"),Decimal)
            End Get
            Set
                Me("FilterNmTxtA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property FilterNmTxtL() As Decimal
            Get
                Return CType(Me("FilterNmTxtL"),Decimal)
            End Get
            Set
                Me("FilterNmTxtL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkCombine() As Boolean
            Get
                Return CType(Me("FilterChkCombine"),Boolean)
            End Get
            Set
                Me("FilterChkCombine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkCheckR() As Boolean
            Get
                Return CType(Me("FilterChkCheckR"),Boolean)
            End Get
            Set
                Me("FilterChkCheckR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkCheckS() As Boolean
            Get
                Return CType(Me("FilterChkCheckS"),Boolean)
            End Get
            Set
                Me("FilterChkCheckS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkCheckK() As Boolean
            Get
                Return CType(Me("FilterChkCheckK"),Boolean)
            End Get
            Set
                Me("FilterChkCheckK") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property FilterNmBindN() As Decimal
            Get
                Return CType(Me("FilterNmBindN"),Decimal)
            End Get
            Set
                Me("FilterNmBindN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property FilterNmBindANodes() As Decimal
            Get
                Return CType(Me("FilterNmBindANodes"),Decimal)
            End Get
            Set
                Me("FilterNmBindANodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property FilterNmBindJ() As Decimal
            Get
                Return CType(Me("FilterNmBindJ"),Decimal)
            End Get
            Set
                Me("FilterNmBindJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property FilterNmBindI() As Decimal
            Get
                Return CType(Me("FilterNmBindI"),Decimal)
            End Get
            Set
                Me("FilterNmBindI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkBindEnds() As Boolean
            Get
                Return CType(Me("FilterChkBindEnds"),Boolean)
            End Get
            Set
                Me("FilterChkBindEnds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkBindANodes() As Boolean
            Get
                Return CType(Me("FilterChkBindANodes"),Boolean)
            End Get
            Set
                Me("FilterChkBindANodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkBindJ() As Boolean
            Get
                Return CType(Me("FilterChkBindJ"),Boolean)
            End Get
            Set
                Me("FilterChkBindJ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FilterChkBindI() As Boolean
            Get
                Return CType(Me("FilterChkBindI"),Boolean)
            End Get
            Set
                Me("FilterChkBindI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FilterChkEnableDup() As Boolean
            Get
                Return CType(Me("FilterChkEnableDup"),Boolean)
            End Get
            Set
                Me("FilterChkEnableDup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggerSettings() As Global.ChasmCommon.TypeSensorClass
            Get
                Return CType(Me("LoggerSettings"),Global.ChasmCommon.TypeSensorClass)
            End Get
            Set
                Me("LoggerSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctLeakageHoles() As Single
            Get
                Return CType(Me("DuctLeakageHoles"),Single)
            End Get
            Set
                Me("DuctLeakageHoles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DuctLeakageType() As Integer
            Get
                Return CType(Me("DuctLeakageType"),Integer)
            End Get
            Set
                Me("DuctLeakageType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property Transparency() As Integer
            Get
                Return CType(Me("Transparency"),Integer)
            End Get
            Set
                Me("Transparency") = value
            End Set
        End Property
    End Class
End Namespace

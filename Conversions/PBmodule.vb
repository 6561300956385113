' Binds Visual Basic names to routines exported by three native libraries, MathCalc.dll,
' HelicalGear.dll and Calc2006.dll, so the rest of the program can call weights, geometry, unit
' conversions, gear figures and path helpers as plain module members. Each Declare maps a name to
' an upper-case Alias entry point. The library is loaded and the entry point resolved on first
' call, so a missing DLL or wrong alias shows up then as DllNotFoundException or
' EntryPointNotFoundException, not at startup. Every numeric argument is ByRef Double, passed as a
' pointer the native code can write back through.
Imports System.Runtime.InteropServices

Module PBmodule
    ''' <summary>
    ''' The MathCalc weight functions take specific gravity first and the dimensions after it. The
    ''' Calc2006 weight functions further down take it last, so moving a call between the two
    ''' libraries means reordering its arguments.
    ''' </summary>
    Public Declare Function RectWieght Lib "MathCalc.dll" Alias "RECTWIEGHT" (ByRef sGravity As Double, ByRef mWidth As Double, ByRef mLength As Double, ByRef mHieght As Double) As Double
    Public Declare Function RoundWieght Lib "MathCalc.dll" Alias "ROUNDWIEGHT" (ByRef sGravity As Double, ByRef mDiameter As Double, ByRef mLength As Double) As Double
    Public Declare Function TubeWieght Lib "MathCalc.dll" Alias "TUBEWIEGHT" (ByRef sGravity As Double, ByRef mDiameter As Double, ByRef InsideDiameter As Double, ByRef mLength As Double) As Double

    ''' <summary>
    ''' These are Subs, so any result can only come back through the ByRef arguments. Pass variables
    ''' or fields: a literal or expression is copied to a temporary, and whatever the library writes
    ''' into it is thrown away.
    ''' </summary>
    Public Declare Sub Circles Lib "MathCalc.dll" Alias "CIRCLES" (ByRef nDiameter As Double, ByRef nRadius As Double, ByRef nCircumferance As Double, ByRef nArea As Double)
    Public Declare Sub Oval Lib "MathCalc.dll" Alias "OVAL" (ByRef nRadiA As Double, ByRef nRadiB As Double, ByRef nArea As Double, ByRef nCircumferance As Double)
    Public Declare Sub Rectangle Lib "MathCalc.dll" Alias "RECTANGLE" (ByRef Side_A As Double, ByRef Side_B As Double, ByRef DiagonalLength As Double, ByRef nArea As Double)
    ''' <summary>
    ''' The order is three sides, then the B and C angles, then area; all six are Double, so the
    ''' compiler will not catch a swapped argument.
    ''' </summary>
    Public Declare Sub RightTriangle Lib "MathCalc.dll" Alias "RIGHTTRIANGLE" (ByRef A_Side As Double, ByRef B_Side As Double, ByRef C_Side As Double, ByRef B_Angle As Double, ByRef C_Angle As Double, ByRef nArea As Double)


    ''' <summary>
    ''' Each conversion takes one slot per unit in a fixed order. Because every slot has the same
    ''' type, arguments passed in the wrong order still compile and silently produce the wrong
    ''' values.
    ''' </summary>
    Public Declare Sub ConvertLength Lib "MathCalc.dll" Alias "CONVERTLENGTH" (ByRef nInch As Double, ByRef nMilimeter As Double, ByRef nMicroInch As Double, ByRef nMicron As Double, ByRef nCentimeter As Double, ByRef nMeter As Double, ByRef nKilometer As Double, ByRef nFeet As Double, ByRef nMile As Double, ByRef nYard As Double)
    Public Declare Sub ConvertArea Lib "MathCalc.dll" Alias "CONVERTAREA" (ByRef SqMeters As Double, ByRef SqInches As Double, ByRef SqFeet As Double, ByRef SqMiles As Double, ByRef Dunums As Double, ByRef Acres As Double, ByRef SqKiloMeters As Double, ByRef SqCentiMeters As Double)
    Public Declare Sub ConvertVolume Lib "MathCalc.dll" Alias "CONVERTVOLUME" (ByRef nLiter As Double, ByRef nPint As Double, ByRef nGallons As Double, ByRef nCup As Double, ByRef nCuInch As Double, ByRef nTableSpoon As Double, ByRef nTeaspoon As Double)
    Public Declare Sub ConvertWeight Lib "MathCalc.dll" Alias "CONVERTWEIGHT" (ByRef nGrams As Double, ByRef nKiloGrams As Double, ByRef nOunces As Double, ByRef nLBS As Double, ByRef nGrain As Double, ByRef nTon As Double, ByRef nMilligram As Double)
    Public Declare Sub ConvertSpeed Lib "MathCalc.dll" Alias "CONVERTSPEED" (ByRef nMPH As Double, ByRef nKPH As Double, ByRef nFPS As Double, ByRef nMPS As Double, ByRef nKnots As Double, ByRef nLight As Double)

    ''' <summary>
    ''' AnsiBStr passes a pointer to a BSTR holding ANSI characters. Because it is ByRef, the
    ''' library can replace the string and the caller's variable receives the new text. Section is a
    ''' 16-bit Short, not an Integer.
    ''' </summary>
    Public Declare Function SplitPath Lib "HelicalGear.dll" Alias "SPLITPATH" (<MarshalAs(UnmanagedType.AnsiBStr)> ByRef Path As String, ByRef Section As Short) As String
    Public Declare Function NormalizePath Lib "HelicalGear.dll" Alias "NORMALIZEPATH" (<MarshalAs(UnmanagedType.AnsiBStr)> ByRef Path As String) As String
    Public Declare Function addquotes Lib "HelicalGear.dll" Alias "ADDQUOTES" (<MarshalAs(UnmanagedType.AnsiBStr)> ByRef str As String) As String
    ''' <summary>
    ''' The result is a String rather than a Boolean, so callers have to inspect the returned text
    ''' to decide whether the path exists.
    ''' </summary>
    Public Declare Function FileExist Lib "HelicalGear.dll" Alias "FILEEXIST" (<MarshalAs(UnmanagedType.AnsiBStr)> ByRef Path As String) As String
    ''' <summary>
    ''' SpurGear below takes the same arguments minus HelixAngle, which sits fourth here. Every
    ''' later argument shifts by one position between the two calls.
    ''' </summary>
    Public Declare Sub HelicalGear Lib "HelicalGear.dll" Alias "HELICALGEAR" (ByRef NumTeeth As Double, ByRef DiametralPitch As Double, ByRef PressureAngle As Double, ByRef HelixAngle As Double, ByRef PitchDiameter As Double, ByRef Backlash As Double, ByRef ODdiameter As Double, ByRef WireSize As Double, ByRef OverwireDIM As Double, ByRef RealPitch As Double, ByRef RealTeeth As Double, ByRef RootDiameter As Double)
    Public Declare Function GearDoLoop Lib "HelicalGear.dll" Alias "GEARDOLOOP" (ByRef rIPArg As Double, ByRef D As Double) As Double
    Public Declare Sub SpurGear Lib "HelicalGear.dll" Alias "SPURGEAR" (ByRef NumTeeth As Double, ByRef DiametralPitch As Double, ByRef PressureAngle As Double, ByRef PitchDiameter As Double, ByRef Backlash As Double, ByRef ODdiameter As Double, ByRef WireSize As Double, ByRef OverwireDIM As Double, ByRef RealPitch As Double, ByRef RealTeeth As Double, ByRef RootDiameter As Double)


    ''' <summary>
    ''' All five temperature routines share one signature and argument order, so switching between
    ''' them changes only the entry point, never the argument list.
    ''' </summary>
    Public Declare Sub ConvertCelsius Lib "Calc2006.dll" Alias "CONVERTCELSIUS" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
    Public Declare Sub ConvertKelvin Lib "Calc2006.dll" Alias "CONVERTKELVIN" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
    Public Declare Sub ConvertFahrenheit Lib "Calc2006.dll" Alias "CONVERTFAHRENHEIT" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
    Public Declare Sub ConvertRankine Lib "Calc2006.dll" Alias "CONVERTRANKINE" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
    Public Declare Sub ConvertReaumur Lib "Calc2006.dll" Alias "CONVERTREAUMUR" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)

    ''' <summary>
    ''' There are six pressure slots, with pounds per square inch first and pascals last.
    ''' </summary>
    Public Declare Sub ConvertPressure Lib "Calc2006.dll" Alias "CONVERTPRESSURE" (ByRef pLbsPerSqInch As Double, ByRef pKgSqCm As Double, ByRef pBars As Double, ByRef pAtmosphere As Double, ByRef pTorr As Double, ByRef pPa As Double)

    ''' <summary>
    ''' Specific gravity comes after the dimensions here, the reverse of the MathCalc weight
    ''' functions.
    ''' </summary>
    Public Declare Function SphereWieght Lib "Calc2006.dll" Alias "SPHEREWIEGHT" (ByRef nDIAMETER As Double, ByRef sGRAVITY As Double) As Double
    Public Declare Function HollowSphereWieght Lib "Calc2006.dll" Alias "HOLLOWSPHEREWIEGHT" (ByRef nODiameter As Double, ByRef nIDiameter As Double, ByRef sGRAVITY As Double) As Double
    Public Declare Function ConeWieght Lib "Calc2006.dll" Alias "CONEWIEGHT" (ByRef nBaseDiameter As Double, ByRef nHieght As Double, ByRef sGRAVITY As Double) As Double
    ''' <summary>
    ''' Power and energy each take seven Double slots in the fixed order shown.
    ''' </summary>
    Public Declare Sub ConvertPower Lib "Calc2006.dll" Alias "CONVERTPOWER" (ByRef pKilowatts As Double, ByRef pWatts As Double, ByRef pBtuHour As Double, ByRef pHorsepower As Double, ByRef pGigajoule_Second As Double, ByRef pTon_Refrigeration As Double, ByRef pJoule_Minute As Double)
    Public Declare Sub ConvertEnergy Lib "Calc2006.dll" Alias "CONVERTENERGY" (ByRef eWattHour As Double, ByRef eKilowattHour As Double, ByRef eBtu As Double, ByRef eHorsepowerHour As Double, ByRef eFoot_Pound As Double, ByRef eInch_Ounce As Double, ByRef eEectron_Volt As Double)

    Public Declare Sub ConvertTorque Lib "Calc2006.dll" Alias "CONVERTTORQUE" (ByRef LB_FT As Double, ByRef LB_IN As Double, ByRef OZ_IN As Double, ByRef DYNE_CM As Double, ByRef N_M As Double, ByRef N_CM As Double, ByRef KG_M As Double, ByRef GR_CM As Double)
    ''' <summary>
    ''' This is the widest call in the module, with fourteen ByRef Double arguments. Keep every slot
    ''' bound to a distinct variable, because any of them may be written back.
    ''' </summary>
    Public Declare Sub ConvertAngle Lib "Calc2006.dll" Alias "CONVERTANGLE" (ByRef nCircle As Double, ByRef nDegree As Double, ByRef nGrad As Double, ByRef nMil As Double, ByRef nMinute As Double, ByRef nOctant As Double, ByRef nQuadrant As Double, ByRef nRadian As Double, ByRef nRevolution As Double, ByRef nRightAngle As Double, ByRef nSecond As Double, ByRef nSextant As Double, ByRef nSign As Double, ByRef nTurn As Double)

End Module

' Binds native routines in three external libraries so the rest of the program can call them like
' ordinary VB procedures: weights of solids, plane-geometry figures, unit conversions, gear
' dimensions and path and string helpers. Every parameter is passed ByRef, so each native routine
' gets the address of the caller's variable and can write results back into it. The Sub routines
' return their results only that way, while the Functions also return a value. Each library is
' loaded on first call, and a missing DLL or export shows up then as a runtime exception, not at
' startup.
Option Strict Off
Option Explicit On
''' <summary>
''' A Module's members are shared and visible project-wide, so callers write RectWieght(...) with no
''' qualifier.
''' </summary>
Module PBmodule
	
	'Functions

	Declare Auto Function RectWieght Lib "MathCalc.dll" Alias "RECTWIEGHT" (ByRef sGravity As Double, ByRef mWidth As Double, ByRef mLength As Double, ByRef mHieght As Double) As Double
	Declare Auto Function RoundWieght Lib "MathCalc.dll" Alias "ROUNDWIEGHT" (ByRef sGravity As Double, ByRef mDiameter As Double, ByRef mLength As Double) As Double
	''' <summary>
	''' Needs both the outer and the inside diameter, which is the one difference from RoundWieght's
	''' argument list.
	''' </summary>
	Declare Auto Function TubeWieght Lib "MathCalc.dll" Alias "TUBEWIEGHT" (ByRef sGravity As Double, ByRef mDiameter As Double, ByRef InsideDiameter As Double, ByRef mLength As Double) As Double

	' Geometric Functions
	Declare Auto Sub Circles Lib "MathCalc.dll" Alias "CIRCLES" (ByRef nDiameter As Double, ByRef nRadius As Double, ByRef nCircumferance As Double, ByRef nArea As Double)
	Declare Auto Sub Oval Lib "MathCalc.dll" Alias "OVAL" (ByRef nRadiA As Double, ByRef nRadiB As Double, ByRef nArea As Double, ByRef nCircumferance As Double)
	Declare Auto Sub Rectangle Lib "MathCalc.dll" Alias "RECTANGLE" (ByRef Side_A As Double, ByRef Side_B As Double, ByRef DiagonalLength As Double, ByRef nArea As Double)
	''' <summary>
	''' Six ByRef values cover the three sides, two angles and area, so one call can fill several of
	''' them in the caller's variables.
	''' </summary>
	Declare Auto Sub RightTriangle Lib "MathCalc.dll" Alias "RIGHTTRIANGLE" (ByRef A_Side As Double, ByRef B_Side As Double, ByRef C_Side As Double, ByRef B_Angle As Double, ByRef C_Angle As Double, ByRef nArea As Double)

	' Math Functions
	Declare Auto Sub ConvertLength Lib "MathCalc.dll" Alias "CONVERTLENGTH" (ByRef nInch As Double, ByRef nMilimeter As Double, ByRef nMicroInch As Double, ByRef nMicron As Double, ByRef nCentimeter As Double, ByRef nMeter As Double, ByRef nKilometer As Double, ByRef nFeet As Double, ByRef nMile As Double, ByRef nYard As Double)
	Declare Auto Sub ConvertArea Lib "MathCalc.dll" Alias "CONVERTAREA" (ByRef SqMeters As Double, ByRef SqInches As Double, ByRef SqFeet As Double, ByRef SqMiles As Double, ByRef Dunums As Double, ByRef Acres As Double, ByRef SqKiloMeters As Double, ByRef SqCentiMeters As Double)
	Declare Auto Sub ConvertVolume Lib "MathCalc.dll" Alias "CONVERTVOLUME" (ByRef nLiter As Double, ByRef nPint As Double, ByRef nGallons As Double, ByRef nCup As Double, ByRef nCuInch As Double, ByRef nTableSpoon As Double, ByRef nTeaspoon As Double)
	Declare Auto Sub ConvertWeight Lib "MathCalc.dll" Alias "CONVERTWEIGHT" (ByRef nGrams As Double, ByRef nKiloGrams As Double, ByRef nOunces As Double, ByRef nLBS As Double, ByRef nGrain As Double, ByRef nTon As Double, ByRef nMilligram As Double)
	Declare Auto Sub ConvertSpeed Lib "MathCalc.dll" Alias "CONVERTSPEED" (ByRef nMPH As Double, ByRef nKPH As Double, ByRef nFPS As Double, ByRef nMPS As Double, ByRef nKnots As Double, ByRef nLight As Double)
	
	'Gears Functions
	Declare Auto Function SplitPath Lib "HelicalGear.dll" Alias "SPLITPATH" (ByRef Path As String, ByRef Section As Short) As String
	Declare Auto Function NormalizePath Lib "HelicalGear.dll" Alias "NORMALIZEPATH" (ByRef Path As String) As String
	Declare Auto Function addquotes Lib "HelicalGear.dll" Alias "ADDQUOTES" (ByRef str As String) As String
	''' <summary>
	''' The result comes back as a String, not a Boolean, so callers must compare or convert it
	''' themselves.
	''' </summary>
	Declare Auto Function FileExist Lib "HelicalGear.dll" Alias "FILEEXIST" (ByRef Path As String) As String
	''' <summary>
	''' Shares its argument list with SpurGear except for the HelixAngle, which is inserted fourth.
	''' Every later argument shifts one place between the two calls.
	''' </summary>
	Declare Auto Sub HelicalGear Lib "HelicalGear.dll" Alias "HELICALGEAR" (ByRef NumTeeth As Double, ByRef DiametralPitch As Double, ByRef PressureAngle As Double, ByRef HelixAngle As Double, ByRef PitchDiameter As Double, ByRef Backlash As Double, ByRef ODdiameter As Double, ByRef WireSize As Double, ByRef OverwireDIM As Double, ByRef RealPitch As Double, ByRef RealTeeth As Double, ByRef RootDiameter As Double)
	''' <summary>
	''' One of the few gear routines that returns a Double directly instead of through ByRef
	''' outputs.
	''' </summary>
	Declare Auto Function GearDoLoop Lib "HelicalGear.dll" Alias "GEARDOLOOP" (ByRef rIPArg As Double, ByRef D As Double) As Double
	Declare Auto Sub SpurGear Lib "HelicalGear.dll" Alias "SPURGEAR" (ByRef NumTeeth As Double, ByRef DiametralPitch As Double, ByRef PressureAngle As Double, ByRef PitchDiameter As Double, ByRef Backlash As Double, ByRef ODdiameter As Double, ByRef WireSize As Double, ByRef OverwireDIM As Double, ByRef RealPitch As Double, ByRef RealTeeth As Double, ByRef RootDiameter As Double)

	''' <summary>
	''' The five temperature routines share the same five-parameter order (Celsius, Kelvin,
	''' Fahrenheit, Rankine, Reaumur). Callers pick the routine by name and keep the same argument
	''' list.
	''' </summary>
	Declare Auto Sub ConvertCelsius Lib "Calc2006.dll" Alias "CONVERTCELSIUS" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
	Declare Auto Sub ConvertKelvin Lib "Calc2006.dll" Alias "CONVERTKELVIN" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
	Declare Auto Sub ConvertFahrenheit Lib "Calc2006.dll" Alias "CONVERTFAHRENHEIT" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
	Declare Auto Sub ConvertRankine Lib "Calc2006.dll" Alias "CONVERTRANKINE" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
	Declare Auto Sub ConvertReaumur Lib "Calc2006.dll" Alias "CONVERTREAUMUR" (ByRef nCelsius As Double, ByRef nKelvin As Double, ByRef nFahrenheit As Double, ByRef nRankine As Double, ByRef nReaumur As Double)
	''' <summary>
	''' Bound from Calc2006.dll, a separate library from the MathCalc.dll conversions above. A
	''' missing file fails only these declarations.
	''' </summary>
	Declare Auto Sub ConvertPressure Lib "Calc2006.dll" Alias "CONVERTPRESSURE" (ByRef pLbsPerSqInch As Double, ByRef pKgSqCm As Double, ByRef pBars As Double, ByRef pAtmosphere As Double, ByRef pTorr As Double, ByRef pPa As Double)


	''' <summary>
	''' The argument order differs from the MathCalc weight functions: dimensions come first and the
	''' specific gravity last.
	''' </summary>
	Declare Auto Function SphereWieght Lib "Calc2006.dll" Alias "SPHEREWIEGHT" (ByRef nDIAMETER As Double, ByRef sGRAVITY As Double) As Double
	Declare Auto Function HollowSphereWieght Lib "Calc2006.dll" Alias "HOLLOWSPHEREWIEGHT" (ByRef nODiameter As Double, ByRef nIDiameter As Double, ByRef sGRAVITY As Double) As Double
	Declare Auto Function ConeWieght Lib "Calc2006.dll" Alias "CONEWIEGHT" (ByRef nBaseDiameter As Double, ByRef nHieght As Double, ByRef sGRAVITY As Double) As Double
	''' <summary>
	''' Power and the energy routine below each take seven ByRef unit slots, matched by position, so
	''' argument order matters as with the other converters.
	''' </summary>
	Declare Auto Sub ConvertPower Lib "Calc2006.dll" Alias "CONVERTPOWER" (ByRef pKilowatts As Double, ByRef pWatts As Double, ByRef pBtuHour As Double, ByRef pHorsepower As Double, ByRef pGigajoule_Second As Double, ByRef pTon_Refrigeration As Double, ByRef pJoule_Minute As Double)
	Declare Auto Sub ConvertEnergy Lib "Calc2006.dll" Alias "CONVERTENERGY" (ByRef eWattHour As Double, ByRef eKilowattHour As Double, ByRef eBtu As Double, ByRef eHorsepowerHour As Double, ByRef eFoot_Pound As Double, ByRef eInch_Ounce As Double, ByRef eEectron_Volt As Double)
	Declare Auto Sub ConvertTorque Lib "Calc2006.dll" Alias "CONVERTTORQUE" (ByRef LB_FT As Double, ByRef LB_IN As Double, ByRef OZ_IN As Double, ByRef DYNE_CM As Double, ByRef N_M As Double, ByRef N_CM As Double, ByRef KG_M As Double, ByRef GR_CM As Double)
	''' <summary>
	''' Has the widest argument list here, fourteen angle units. Every one is a writable Double, so
	''' each of the caller's variables may be changed by the call.
	''' </summary>
	Declare Auto Sub ConvertAngle Lib "Calc2006.dll" Alias "CONVERTANGLE" (ByRef nCircle As Double, ByRef nDegree As Double, ByRef nGrad As Double, ByRef nMil As Double, ByRef nMinute As Double, ByRef nOctant As Double, ByRef nQuadrant As Double, ByRef nRadian As Double, ByRef nRevolution As Double, ByRef nRightAngle As Double, ByRef nSecond As Double, ByRef nSextant As Double, ByRef nSign As Double, ByRef nTurn As Double)

End Module

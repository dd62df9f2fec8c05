' Die Fenster teilen sich den Zustand von Module2: die Tests laufen nacheinander.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Hilfen
    Public Const Kopf As String = "latitude,longitude,altitude(feet),speed(mph),time(millisecond),voltageCell1,voltageCell2,voltageCell3,voltageCell4,voltageCell5,voltageCell6,currentVoltage(mV),currentCurrent(mA),batteryTemperature(C),fullChargeCapacity(mAh),lifetimeRemaining(%),numberOfDischarges,serialNumber,serialNumber2,serialNumberLegacy,productDate"

    ''' <summary>Die Standardinstanzen der Fenster, wie das Programm sie nutzt.</summary>
    Public ReadOnly Property Formen As WindowsApp1.My.MyProject.MyForms
        Get
            Return WindowsApp1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Schreibt eine Logdatei und lädt sie mit dem Code des Programms ins Hauptfenster.</summary>
    Public Function LogLaden(ParamArray Zeilen() As String) As String
        Formen.Haubtfenster.Show()
        Dim Datei As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Datei, String.Join(vbCrLf, Zeilen) & vbCrLf)
        LogDateiLaden(Datei)
        Return Datei
    End Function

    Public Function Flug() As String
        Return LogLaden(Kopf,
            "52.1,13.1,100,10.5,61500,4100,4110,4120,4130,4140,4150,24750,-2000,31,4500,88,17,S1,S2,S3,20207",
            "52.2,13.2,110,12.5,62500,4000,4010,4020,4030,4040,4050,24150,-3000,32,4500,88,17,S1,S2,S3,20207",
            "52.3,13.3,120,14.5,125400,3900,3910,3920,3930,3940,3950,23550,-4000,33,4500,88,17,S1,S2,S3,20207")
    End Function

    ''' <summary>Lässt die Nachrichten (Timer) laufen, bis die Bedingung gilt oder 5 s vergehen.</summary>
    Public Sub Warten(Bedingung As Func(Of Boolean))
        Dim Ende As Date = Now.AddSeconds(5)
        Do Until Bedingung() OrElse Now > Ende
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Function Werte(Reihe As DataVisualization.Charting.Series) As Double()
        Return Reihe.Points.Select(Function(P) P.YValues(0)).ToArray()
    End Function
End Module

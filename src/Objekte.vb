Namespace ELROREX_Drucker_Objekte.ELROREX_Drucker

    Public Module Funktionen
        ''' <summary>
        ''' The four-part assembly version, such as 1.0.0.0.
        ''' </summary>
        Public Function getVersionNumber() As String
            Return GetType(Funktionen).Assembly.GetName().Version.ToString()
        End Function

        ''' <summary>
        ''' Der Tag, an dem die Programmdatei erstellt wurde.
        ''' </summary>
        Public Function getBuildDate() As String
            ' Taken from the assembly file's last write time, not from a stamp inside the file.
            Return IO.File.GetLastWriteTime(GetType(Funktionen).Assembly.Location).ToString("dd.MM.yyyy")
        End Function
    End Module

    Public Class Station
        Public city As String
        Public station As String
    End Class

    ''' <summary>
    ''' Eine Haltestelle einer Route, minutes nach dem Start der Route.
    ''' </summary>
    Public Class Haltepunkt
        Public station As New Station
        Public busstieg As String
        ''' <summary>
        ''' Offset from the route's start; time is only set by refreshWithNewStartTime.
        ''' </summary>
        Public minutes As Integer
        Public time As Date
    End Class

    Public Class Circulation
        Public line As String
        Public circulation As String
        Public way As New List(Of Haltepunkt)

        ''' <summary>
        ''' Each call overwrites every stop time from the new start, so calls don't add up; 23:45
        ''' plus 25 minutes gives 00:10 of the next day.
        ''' </summary>
        Public Sub refreshWithNewStartTime(ByVal start As Date)
            For Each h As Haltepunkt In way
                h.time = start.AddMinutes(h.minutes)
            Next
        End Sub
    End Class

    Public Class Duty
        ''' <summary>
        ''' The Enterprise's own route object, shared by every duty on that route, or Nothing when
        ''' the F line named an unknown route; ds points back to the owning shift.
        ''' </summary>
        Public circ As Circulation
        Public ds As DutyShip
        Public depart As Date
    End Class

    Public Class DutyShip
        Public id As String
        Public dutys As New List(Of Duty)
    End Class

    ''' <summary>
    ''' Der Fahrplan eines Unternehmens, aus einer Textdatei mit einem Eintrag je Zeile:
    ''' L;Linie;Route, H;Minuten;Ort;Haltestelle;Bussteig, S;Schicht, F;Linie;Route;HH:mm
    ''' </summary>
    Public Class Enterprise
        Private circs As New List(Of Circulation)
        Private dutyships As New List(Of DutyShip)

        ''' <summary>
        ''' H lines join the latest L route and F lines the latest S shift, so an H before any L or
        ''' an F before any S throws; lines with another first field, empty ones included, are
        ''' skipped, and lines with too few fields throw.
        ''' </summary>
        Public Sub New(ByVal lines As String())
            For Each l As String In lines
                Dim f As String() = l.Split(";"c)
                Select Case f(0)
                    Case "L"
                        circs.Add(New Circulation With {.line = f(1), .circulation = f(2)})
                    Case "H"
                        ' Five fields are needed even without a platform: "H;0;X;Y;" gives an
                        ' empty busstieg.
                        Dim h As New Haltepunkt With {.minutes = CInt(f(1)), .busstieg = f(4)}
                        h.station.city = f(2)
                        h.station.station = f(3)
                        circs.Last.way.Add(h)
                    Case "S"
                        dutyships.Add(New DutyShip With {.id = f(1)})
                    Case "F"
                        ' The route is looked up while reading, so its L line must come earlier in
                        ' the file; the time alone is parsed onto today's date.
                        dutyships.Last.dutys.Add(New Duty With {.circ = getCircByLineAndCirc(f(1), f(2)), .ds = dutyships.Last,
                            .depart = Date.ParseExact(f(3), "HH:mm", Globalization.CultureInfo.InvariantCulture)})
                End Select
            Next
            For Each ds As DutyShip In dutyships
                ' Sorting after reading lets F lines come in any order: 14:05 then 09:30 ends as
                ' 09:30, 14:05.
                ds.dutys.Sort(Function(a, b) a.depart.CompareTo(b.depart))
            Next
        End Sub

        Public Function getLines() As List(Of String)
            ' Each line name once, in order of first appearance.
            Return circs.Select(Function(c) c.line).Distinct().ToList()
        End Function

        Public Function getCircs(ByVal line As String) As List(Of String)
            Return circs.Where(Function(c) c.line = line).Select(Function(c) c.circulation).ToList()
        End Function

        Public Function getCircByLineAndCirc(ByVal line As String, ByVal circ As String) As Circulation
            ' The first route matching both names, or Nothing.
            Return circs.FirstOrDefault(Function(c) c.line = line And c.circulation = circ)
        End Function

        Public Function getDutys() As List(Of String)
            ' Shift ids in file order.
            Return dutyships.Select(Function(d) d.id).ToList()
        End Function

        Public Function getDutyById(ByVal id As String) As DutyShip
            Return dutyships.FirstOrDefault(Function(d) d.id = id)
        End Function
    End Class

End Namespace

Public Module Allgemein
    ''' <summary>
    ''' Die Zahl mit führender Null auf zwei Stellen, z. B. 7 wird "07".
    ''' </summary>
    Public Function führendenull(ByVal zahl As Integer) As String
        ' At least two digits: 7 gives "07", 123 stays "123".
        Return zahl.ToString("00")
    End Function
End Module

' Fills the per-app vehicle make and model table with a fixed list. CreateVehicleMakesAndModels
' calls WriteMakeModel once per pair, and each call opens its own connection, inserts a single row
' through parameters and closes it again. The connection and command live in module fields that
' every call replaces, so the module is built for one caller at a time. strPublicConnectionString
' and strPublicAppInitials are read on every insert and must be set before the list runs. A failed
' insert is logged and swallowed, so the remaining pairs are still written.
Option Explicit On

Imports System.Data.SqlServerCe
Module modCreateVehicles


    ''' <summary>
    ''' Replaced with a new connection on each WriteMakeModel call; it is kept at module level so
    ''' the Catch block can still reach it and close it after a failure.
    ''' </summary>
    Dim cn As SqlCeConnection

    ''' <summary>
    ''' Rebuilt for each row with the same SQL text and fresh parameters; no command object carries
    ''' over from one insert to the next.
    ''' </summary>
    Dim cmd As SqlCeCommand


    Dim rdr As SqlCeDataReader

    ''' <summary>
    ''' Writes the pairs in exactly the order listed, with one insert and one connection round trip
    ''' per row. Nothing checks for existing rows, so running it again adds every pair again unless
    ''' the table itself rejects duplicates, and any such rejection is only logged. Model names
    ''' repeat across makes (Concord under Chrysler and Eagle, Spirit under Dodge and Eagle, Neon
    ''' under Dodge and Plymouth), so a model is identified only together with its make.
    ''' </summary>
    Public Sub CreateVehicleMakesAndModels()


        WriteMakeModel("Acura", "2.5TL")

        WriteMakeModel("Acura", "3.2TL")

        WriteMakeModel("Acura", "CL")

        WriteMakeModel("Acura", "Integra")

        WriteMakeModel("Acura", "Legend")

        WriteMakeModel("Acura", "NSX")

        WriteMakeModel("Acura", "RL")

        WriteMakeModel("Acura", "Vigor")

        WriteMakeModel("Alfa Romeo", "Alfetta")

        WriteMakeModel("Alfa Romeo", "Berlina")

        WriteMakeModel("Alfa Romeo", "GTV")

        WriteMakeModel("Alfa Romeo", "Milano")

        WriteMakeModel("Alfa Romeo", "Spider")

        ' Numeric-looking models are passed as String values, so "80" and "4000" go in as text; if
        ' the column is text, "100" sorts before "80" unless a query converts them.
        WriteMakeModel("Audi", "80")

        WriteMakeModel("Audi", "90")

        WriteMakeModel("Audi", "100")

        WriteMakeModel("Audi", "200")

        WriteMakeModel("Audi", "4000")

        WriteMakeModel("Audi", "5000")

        WriteMakeModel("Audi", "Coupe")

        WriteMakeModel("Audi", "Fox")

        WriteMakeModel("Audi", "TT")

        WriteMakeModel("BMW", "318i")

        WriteMakeModel("BMW", "320")

        WriteMakeModel("BMW", "325")

        WriteMakeModel("BMW", "325e")

        WriteMakeModel("BMW", "325es")

        WriteMakeModel("BMW", "325is")

        WriteMakeModel("BMW", "325ix")

        WriteMakeModel("BMW", "328i")

        WriteMakeModel("BMW", "328is")

        WriteMakeModel("BMW", "525")

        WriteMakeModel("BMW", "528e")

        WriteMakeModel("BMW", "528i")

        WriteMakeModel("BMW", "530i")

        WriteMakeModel("BMW", "535i")

        WriteMakeModel("BMW", "540i")

        WriteMakeModel("BMW", "630csi")

        WriteMakeModel("BMW", "733i")

        WriteMakeModel("BMW", "740i")

        WriteMakeModel("BMW", "840ci")

        WriteMakeModel("BMW", "850i")

        WriteMakeModel("BMW", "M3")

        WriteMakeModel("BMW", "M5")

        WriteMakeModel("BMW", "M6")

        WriteMakeModel("Buick", "Century")

        WriteMakeModel("Buick", "Electra")

        WriteMakeModel("Buick", "Estate Wagon")

        WriteMakeModel("Buick", "Grand National")

        WriteMakeModel("Buick", "Le Sabre")

        WriteMakeModel("Buick", "Park Avenue")

        WriteMakeModel("Buick", "Regatta")

        WriteMakeModel("Buick", "Regal")

        WriteMakeModel("Buick", "Riviera")

        WriteMakeModel("Buick", "Skyhawk")

        WriteMakeModel("Buick", "Skylark")

        WriteMakeModel("Buick", "Somerset")

        WriteMakeModel("Cadillac", "Cimarron")

        WriteMakeModel("Cadillac", "Deville")

        WriteMakeModel("Cadillac", "Eldorado")

        WriteMakeModel("Cadillac", "Seville")

        WriteMakeModel("Chevrolet", "Camaro")

        WriteMakeModel("Chevrolet", "Caprice")

        WriteMakeModel("Chevrolet", "Cavalier")

        WriteMakeModel("Chevrolet", "Celebrity")

        WriteMakeModel("Chevrolet", "Chevelle")

        WriteMakeModel("Chevrolet", "Chevette")

        WriteMakeModel("Chevrolet", "Citation")

        WriteMakeModel("Chevrolet", "Corsica")

        WriteMakeModel("Chevrolet", "Corvette")

        WriteMakeModel("Chevrolet", "El Camino")

        WriteMakeModel("Chevrolet", "Impala")

        WriteMakeModel("Chevrolet", "Lumina")

        WriteMakeModel("Chevrolet", "Malibu")

        WriteMakeModel("Chevrolet", "Monte Carlo")

        WriteMakeModel("Chevrolet", "Monza")

        WriteMakeModel("Chevrolet", "Nova")

        WriteMakeModel("Chevrolet", "Spectrum")

        WriteMakeModel("Chevrolet", "Suburban")

        WriteMakeModel("Chevrolet", "Vega")

        WriteMakeModel("Chrysler", "Concord")

        WriteMakeModel("Chrysler", "Cordoba")

        WriteMakeModel("Chrysler", "E Class")

        WriteMakeModel("Chrysler", "Imperial")

        WriteMakeModel("Chrysler", "Laser")

        WriteMakeModel("Chrysler", "Lebaron")

        WriteMakeModel("Chrysler", "New Yorker")

        WriteMakeModel("Chrysler", "Sebring")

        WriteMakeModel("Chrysler", "Fifth Avenue")

        WriteMakeModel("Datsun", "280Z")

        WriteMakeModel("Dodge", "Aspen")

        WriteMakeModel("Dodge", "Avenger")

        WriteMakeModel("Dodge", "Challenger")

        WriteMakeModel("Dodge", "Charger")

        WriteMakeModel("Dodge", "Colt")

        WriteMakeModel("Dodge", "Conquest")

        WriteMakeModel("Dodge", "Coronet")

        WriteMakeModel("Dodge", "Dart")

        WriteMakeModel("Dodge", "Daytona")

        WriteMakeModel("Dodge", "Diplomate")

        WriteMakeModel("Dodge", "Dynasty")

        WriteMakeModel("Dodge", "Intrepid")

        WriteMakeModel("Dodge", "Lancer")

        WriteMakeModel("Dodge", "Magnum")

        WriteMakeModel("Dodge", "Monaco")

        WriteMakeModel("Dodge", "Neon")

        WriteMakeModel("Dodge", "Omni")

        WriteMakeModel("Dodge", "Shadow")

        WriteMakeModel("Dodge", "Spirit")

        WriteMakeModel("Dodge", "Stealth")

        WriteMakeModel("Dodge", "Stratus")

        WriteMakeModel("Dodge", "Dakota")

        WriteMakeModel("Dodge", "Ram")

        WriteMakeModel("Dodge", "Viper")

        WriteMakeModel("Eagle", "Alliance")

        WriteMakeModel("Eagle", "AMX")

        WriteMakeModel("Eagle", "Concord")

        WriteMakeModel("Eagle", "Medallion")

        WriteMakeModel("Eagle", "Pacer")

        WriteMakeModel("Eagle", "Premier")

        WriteMakeModel("Eagle", "Spirit")

        WriteMakeModel("Eagle", "Summit")

        WriteMakeModel("Eagle", "Talon")

        WriteMakeModel("Eagle", "Vision")

        WriteMakeModel("Ferrari", "Boxer")

        WriteMakeModel("Ferrari", "Mondial")

        WriteMakeModel("Ferrari", "Testarossa")

        WriteMakeModel("Fiat", "Spider")

        WriteMakeModel("Ford", "Contour")

        WriteMakeModel("Ford", "Crown Victoria")

        WriteMakeModel("Ford", "Escort")

        WriteMakeModel("Ford", "Explorer")

        WriteMakeModel("Ford", "Fairmont")

        WriteMakeModel("Ford", "Grenada")

        WriteMakeModel("Ford", "LTD")

        WriteMakeModel("Ford", "Maverick")

        WriteMakeModel("Ford", "Mustang")

        WriteMakeModel("Ford", "Pinto")

        WriteMakeModel("Ford", "Probe")

        WriteMakeModel("Ford", "Shelby GT")

        WriteMakeModel("Ford", "Taurus")

        WriteMakeModel("Ford", "Tempo")

        WriteMakeModel("Ford", "Thunderbird")

        WriteMakeModel("Ford", "Torino")

        WriteMakeModel("GEO", "Metro")

        WriteMakeModel("GEO", "Prizm")

        WriteMakeModel("GEO", "Storm")

        WriteMakeModel("GEO", "Tracker")

        WriteMakeModel("Honda", "Accord")

        WriteMakeModel("Honda", "Civic")

        WriteMakeModel("Honda", "Prelude")

        WriteMakeModel("Hyundai", "Accent")

        WriteMakeModel("Hyundai", "Excel")

        WriteMakeModel("Hyundai", "Elantra")

        WriteMakeModel("Hyundai", "Tiburon")

        WriteMakeModel("Infiniti", "G20")

        WriteMakeModel("Infiniti", "I30")

        WriteMakeModel("Infiniti", "J30")

        WriteMakeModel("Infiniti", "M30")

        WriteMakeModel("Infiniti", "Q45")

        WriteMakeModel("Isuzu", "Impulse")

        WriteMakeModel("Isuzu", "Rodeo")

        WriteMakeModel("Isuzu", "Stylus")

        WriteMakeModel("Isuzu", "Trooper")

        WriteMakeModel("Jaguar", "XJR")

        WriteMakeModel("Jaguar", "XJS")

        WriteMakeModel("Jeep", "CJ5")

        WriteMakeModel("Jeep", "CJ7")

        WriteMakeModel("Jeep", "Comanche")

        WriteMakeModel("Jeep", "Grand Cherokee")

        WriteMakeModel("Jeep", "Laredo")

        WriteMakeModel("Jeep", "Wagoneer")

        WriteMakeModel("Jeep", "Wrangler")

        WriteMakeModel("Land Rover", "Discovery")

        WriteMakeModel("Lexus", "ES250")

        WriteMakeModel("Lexus", "ES300")

        WriteMakeModel("Lexus", "GS300")

        WriteMakeModel("Lexus", "LS400")

        WriteMakeModel("Lincoln", "Continental")

        WriteMakeModel("Lincoln", "Mark V")

        WriteMakeModel("Lincoln", "Mark VI")

        WriteMakeModel("Lincoln", "MarkVII")

        WriteMakeModel("Lincoln", "Mark VIII")

        WriteMakeModel("Lincoln", "Town Car")

        WriteMakeModel("Lotus", "Elan")

        WriteMakeModel("Lotus", "Espirit")

        WriteMakeModel("Mazda", "323")

        WriteMakeModel("Mazda", "626")

        WriteMakeModel("Mazda", "929")

        ' The list is not strictly sorted within a make (3 and 6 follow 929), so code reading
        ' these rows should not rely on the order they were written in; a sorted list needs an
        ' ORDER BY.
        WriteMakeModel("Mazda", "3")

        WriteMakeModel("Mazda", "6")

        WriteMakeModel("Mazda", "B2000")

        WriteMakeModel("Mazda", "B2200")

        WriteMakeModel("Mazda", "GLC")

        WriteMakeModel("Mazda", "Miata")

        WriteMakeModel("Mazda", "Millenia")

        WriteMakeModel("Mazda", "MX3")

        WriteMakeModel("Mazda", "RX2")

        WriteMakeModel("Mazda", "RX3")

        WriteMakeModel("Mazda", "RX7")

        WriteMakeModel("Mazda", "RX8")

        WriteMakeModel("Mazda", "MX6")

        WriteMakeModel("Mercedes", "280")

        WriteMakeModel("Mercedes", "280C")

        WriteMakeModel("Mercedes", "280E")

        WriteMakeModel("Mercedes", "300SL")

        WriteMakeModel("Mercedes", "300D")

        WriteMakeModel("Mercedes", "300E")

        WriteMakeModel("Mercury", "Cougar")

        WriteMakeModel("Mercury", "Grand Marquis")

        WriteMakeModel("Mercury", "Capri")

        WriteMakeModel("Mercury", "Lynx")

        WriteMakeModel("Mercury", "Monarch")

        WriteMakeModel("Mercury", "Montego")

        WriteMakeModel("Mercury", "Mountaineer")

        WriteMakeModel("Mercury", "Mystique")

        WriteMakeModel("Mercury", "Sable")

        WriteMakeModel("Mercury", "Topaz")

        WriteMakeModel("Mercury", "Tracer")

        WriteMakeModel("Mercury", "Zephyr")

        WriteMakeModel("Mitsubishi", "Cordia")

        WriteMakeModel("Mitsubishi", "Diamante")

        WriteMakeModel("Mitsubishi", "Eclipse")

        WriteMakeModel("Mitsubishi", "Galant")

        WriteMakeModel("Mitsubishi", "Mirage")

        WriteMakeModel("Mitsubishi", "Montero")

        WriteMakeModel("Mitsubishi", "Starion")

        WriteMakeModel("Nissan", "300Z")

        WriteMakeModel("Nissan", "Altima")

        WriteMakeModel("Nissan", "Maxima")

        WriteMakeModel("Nissan", "Pathfinder")

        WriteMakeModel("Nissan", "Sentra")

        WriteMakeModel("Nissan", "Stanza")

        WriteMakeModel("Oldsmobile", "Aurora")

        WriteMakeModel("Oldsmobile", "Bravado")

        WriteMakeModel("Oldsmobile", "Cutlass")

        WriteMakeModel("Oldsmobile", "Delta 88")

        WriteMakeModel("Oldsmobile", "Firenza")

        WriteMakeModel("Oldsmobile", "Ninety-Eight")

        WriteMakeModel("Oldsmobile", "Omega")

        WriteMakeModel("Oldsmobile", "Regency")

        WriteMakeModel("Oldsmobile", "Toronado")

        WriteMakeModel("Plymouth", "Barracuda")

        WriteMakeModel("Plymouth", "Breeze")

        WriteMakeModel("Plymouth", "Caravelle")

        WriteMakeModel("Plymouth", "Fury")

        WriteMakeModel("Plymouth", "Horizon")

        WriteMakeModel("Plymouth", "Laser")

        WriteMakeModel("Plymouth", "Neon")

        WriteMakeModel("Plymouth", "Reliant")

        WriteMakeModel("Plymouth", "Satellite")

        WriteMakeModel("Plymouth", "Sundance")

        WriteMakeModel("Plymouth", "Valiant")

        WriteMakeModel("Plymouth", "Volare")

        WriteMakeModel("Pontiac", "Bonneville")

        WriteMakeModel("Pontiac", "Fiero")

        WriteMakeModel("Pontiac", "Firebird")

        WriteMakeModel("Pontiac", "Grand Am")

        WriteMakeModel("Pontiac", "Grand Prix")

        WriteMakeModel("Pontiac", "Lemans")

        WriteMakeModel("Pontiac", "Safari")

        ' Each call is independent, so a new pair can go anywhere in the list, but its make must
        ' be spelled exactly as earlier rows spell it (for example "Mercedes" or "GEO"), or it
        ' will show up as a separate make.
        WriteMakeModel("Pontiac", "Sunbird")

    End Sub

    ''' <summary>
    ''' Inserts one make/model row. Both values travel as command parameters, so spaces, hyphens or
    ''' quotes in names (Ninety-Eight, Grand Cherokee) need no escaping; only the table-name suffix
    ''' is concatenated into the SQL. It never throws to the caller, so success and failure look the
    ''' same from outside, and the only trace of a failure is the LogError entry.
    ''' </summary>
    Private Sub WriteMakeModel(ByVal Make As String, ByVal Model As String)
        Try

            'Open the connection
            cn = New SqlCeConnection(strPublicConnectionString)
            ' Opened per row and closed below, so no connection stays open between calls; if
            ' opening fails (bad path or connection string), control jumps straight to the Catch.
            cn.Open()

            Dim strqr As String
            ' A table name cannot be passed as a parameter, so the initials are joined onto the
            ' base name. For example, initials "Rh" give VehicleMakesModelsRh. That table must
            ' already exist, or every call logs an error.
            strqr = "Insert into VehicleMakesModels" & strPublicAppInitials & " ("
            ' The column order pairs Make with @Make and Model with @Model; renaming a placeholder
            ' means renaming the matching AddWithValue name as well.
            strqr = strqr & "Make, "
            strqr = strqr & "Model "
            strqr = strqr & ") Values ( "
            strqr = strqr & "@Make,"
            ' With initials Rh, the finished text reads: Insert into VehicleMakesModelsRh (Make,
            ' Model ) Values ( @Make,@Model).
            strqr = strqr & "@Model)"

            cmd = New SqlCeCommand(strqr, cn)
            ' AddWithValue infers the parameter type from the String argument, so no size or SQL
            ' type is set explicitly; a value longer than the column allows fails at execution and
            ' is logged.
            cmd.Parameters.AddWithValue("@Make", Make)
            cmd.Parameters.AddWithValue("@Model", Model)
            ' The returned row count is ignored; an INSERT ... VALUES with one value list adds one
            ' row when it succeeds.
            cmd.ExecuteNonQuery()

            'close the connection

            cn.Close()
        Catch ex As Exception
            ' Releases the connection when Open or ExecuteNonQuery failed, so a failed row does
            ' not leave it open before the next call replaces cn.
            cn.Close()
            ' Stores the running method's name, WriteMakeModel, in the shared global, overwriting
            ' whatever an earlier procedure left there.
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            ' A missing table, for example, logs "modCreateVehicles: WriteMakeModel: " followed by
            ' the provider's error text and a trailing space; the failed make and model are not
            ' part of the message, so the log cannot tell which row was lost.
            LogError("modCreateVehicles: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Module

''' <summary>
''' Looks up a city by name and returns a City record with its map position. It builds a fixed table
''' of ten cities on every call and scans it for a match that ignores case.
''' </summary>
Module Map
    Public Function getCityByName(name As String)
        ' The list is rebuilt on each call, so every call returns new City objects, and changes to
        ' a returned record do not carry into later lookups.
        Dim cityList As New List(Of City)
        Dim NewCity As City

        'Pokemon cities locations ( Kanto League)
        NewCity = New City
        NewCity.name = "Pewter"
        NewCity.posX = 800
        NewCity.posY = 700
        cityList.Add(NewCity)

        ' NewCity is pointed at a new City before each entry, so each list item is a separate
        ' object.
        NewCity = New City
        NewCity.name = "Celadon"
        NewCity.posX = 1100
        NewCity.posY = 850
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Viridian"
        NewCity.posX = 800
        NewCity.posY = 1000
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Pallet Town"
        NewCity.posX = 850
        NewCity.posY = 1200
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Saffron"
        NewCity.posX = 1200
        NewCity.posY = 800
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Cerulean"
        NewCity.posX = 1200
        NewCity.posY = 650
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Vermilion"
        NewCity.posX = 1200
        NewCity.posY = 1000
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Fuchsia"
        NewCity.posX = 1200
        NewCity.posY = 1150
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Lavender"
        NewCity.posX = 1450
        NewCity.posY = 850
        cityList.Add(NewCity)

        NewCity = New City
        NewCity.name = "Cinnabar"
        NewCity.posX = 750
        NewCity.posY = 1350
        cityList.Add(NewCity)

        For Each currentCity As City In cityList
            ' Both sides are lowered before comparing, so "PEWTER" and "pewter" both match
            ' "Pewter".
            If currentCity.name.ToLower = name.ToLower Then
                Return currentCity
            End If
        Next

        ' Reached when no entry matches, such as "Pallet" without "Town", so callers must check
        ' for Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Plain record of a city name and its integer map coordinates.
    ''' </summary>
    Public Class City
        Public name As String
        Public posX As Integer
        Public posY As Integer
    End Class
End Module

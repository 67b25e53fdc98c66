''' <summary>
''' Holds a fixed catalogue of thirty priced items in three arrays of ten, one each for lighting,
''' plumbing and carpentry, and fills them with hard-coded names and prices. The constructor does
''' nothing, so every slot is Nothing until ItemsInit runs. ItemsInit calls one private filler per
''' array, and each filler creates new clsSingleItem objects with a zero amount. The arrays are
''' public, so other code reads and updates items directly through indexes 1 to 10, and index 0 is
''' never filled.
''' </summary>
Public Class clsItems

    ''' <summary>
    ''' Declared with upper bound 10, each array has 11 slots, 0 to 10. The fillers use only 1 to
    ''' 10, so a loop that starts at 0 meets Nothing first.
    ''' </summary>
    Public cLight(10) As clsSingleItem
    ''' <summary>
    ''' Holds the plumbing items in slots 1 to 10, filled by InitPlumbing.
    ''' </summary>
    Public cPlumnbing(10) As clsSingleItem
    Public cCarpentry(10) As clsSingleItem


    ''' <summary>
    ''' Leaves all three arrays holding Nothing, so ItemsInit must be called before any item is
    ''' read.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Calling this again replaces every item with a new object, which resets all recorded amounts
    ''' to 0. References taken earlier then no longer point into the arrays.
    ''' </summary>
    Sub ItemsInit()
        InitLight()
        InitPlumbing()
        InitCarpentry()

    End Sub

    ''' <summary>
    ''' Each slot gets a new object with a name, a whole-number price and a zero amount. sDepartment
    ''' is left unset, so the array an item sits in is the only record of its department.
    ''' </summary>
    Private Sub InitCarpentry()
        cCarpentry(1) = New clsSingleItem()
        cCarpentry(1).sItem = "Electricity Monitor"
        cCarpentry(1).iPrice = 75
        cCarpentry(1).iAmount = 0

        cCarpentry(2) = New clsSingleItem()
        cCarpentry(2).sItem = "Hammer Drill"
        cCarpentry(2).iPrice = 750
        cCarpentry(2).iAmount = 0

        cCarpentry(3) = New clsSingleItem()
        cCarpentry(3).sItem = "Circular Saw"
        cCarpentry(3).iPrice = 450
        cCarpentry(3).iAmount = 0

        cCarpentry(4) = New clsSingleItem()
        cCarpentry(4).sItem = "Sander"
        cCarpentry(4).iPrice = 300
        cCarpentry(4).iAmount = 0

        cCarpentry(5) = New clsSingleItem()
        cCarpentry(5).sItem = "Angle Grinder"
        cCarpentry(5).iPrice = 600
        cCarpentry(5).iAmount = 0

        cCarpentry(6) = New clsSingleItem()
        cCarpentry(6).sItem = "Safty Glasses"
        cCarpentry(6).iPrice = 60
        cCarpentry(6).iAmount = 0

        cCarpentry(7) = New clsSingleItem()
        cCarpentry(7).sItem = "Step Ladder 8 Ft"
        cCarpentry(7).iPrice = 320
        cCarpentry(7).iAmount = 0

        cCarpentry(8) = New clsSingleItem()
        cCarpentry(8).sItem = "Plasma Cutter"
        cCarpentry(8).iPrice = 1250
        cCarpentry(8).iAmount = 0

        cCarpentry(9) = New clsSingleItem()
        cCarpentry(9).sItem = "Trim Router"
        cCarpentry(9).iPrice = 300
        cCarpentry(9).iAmount = 0

        ' Slot 10 is the array's upper bound, so an eleventh item needs a larger array declaration
        ' first.
        cCarpentry(10) = New clsSingleItem()
        cCarpentry(10).sItem = "Table Saw"
        cCarpentry(10).iPrice = 1700
        cCarpentry(10).iAmount = 0

    End Sub

    ''' <summary>
    ''' Follows the same pattern as InitCarpentry but writes into cPlumnbing, with prices from 12 to
    ''' 1200.
    ''' </summary>
    Private Sub InitPlumbing()

        cPlumnbing(1) = New clsSingleItem()
        cPlumnbing(1).sItem = "Copper Pipe 1 Intch"
        cPlumnbing(1).iPrice = 75
        cPlumnbing(1).iAmount = 0

        cPlumnbing(2) = New clsSingleItem()
        cPlumnbing(2).sItem = "Brass arm connect"
        cPlumnbing(2).iPrice = 25
        cPlumnbing(2).iAmount = 0

        cPlumnbing(3) = New clsSingleItem()
        cPlumnbing(3).sItem = "PVC Pipe 3/4 Intch"
        cPlumnbing(3).iPrice = 12
        cPlumnbing(3).iAmount = 0

        cPlumnbing(4) = New clsSingleItem()
        cPlumnbing(4).sItem = "Wrench"
        cPlumnbing(4).iPrice = 180
        cPlumnbing(4).iAmount = 0

        cPlumnbing(5) = New clsSingleItem()
        cPlumnbing(5).sItem = "Faucet Spout"
        cPlumnbing(5).iPrice = 90
        cPlumnbing(5).iAmount = 0

        cPlumnbing(6) = New clsSingleItem()
        cPlumnbing(6).sItem = "Pipe Bender"
        cPlumnbing(6).iPrice = 450
        cPlumnbing(6).iAmount = 0

        cPlumnbing(7) = New clsSingleItem()
        cPlumnbing(7).sItem = "Tube Cutter"
        cPlumnbing(7).iPrice = 60
        cPlumnbing(7).iAmount = 0

        cPlumnbing(8) = New clsSingleItem()
        cPlumnbing(8).sItem = "Irrigation Smart Timer"
        cPlumnbing(8).iPrice = 300
        cPlumnbing(8).iAmount = 0

        cPlumnbing(9) = New clsSingleItem()
        cPlumnbing(9).sItem = "Push to Connect Fiiting"
        cPlumnbing(9).iPrice = 33
        cPlumnbing(9).iAmount = 0

        cPlumnbing(10) = New clsSingleItem()
        cPlumnbing(10).sItem = "Drain Opener drum machine"
        cPlumnbing(10).iPrice = 1200
        cPlumnbing(10).iAmount = 0
    End Sub

    ''' <summary>
    ''' Fills cLight the same way. Because the price field is Integer, prices are whole units, here
    ''' from 89 to 1450.
    ''' </summary>
    Private Sub InitLight()
        cLight(1) = New clsSingleItem()
        cLight(1).sItem = "Ceiling fan with light"
        cLight(1).iPrice = 520
        cLight(1).iAmount = 0

        cLight(2) = New clsSingleItem()
        cLight(2).sItem = "Outdoor solar Led Strip"
        cLight(2).iPrice = 110
        cLight(2).iAmount = 0

        cLight(3) = New clsSingleItem()
        cLight(3).sItem = "Halogen Floor lamp"
        cLight(3).iPrice = 380
        cLight(3).iAmount = 0

        cLight(4) = New clsSingleItem()
        cLight(4).sItem = "Emergrency Flashlight"
        cLight(4).iPrice = 89
        cLight(4).iAmount = 0

        cLight(5) = New clsSingleItem()
        cLight(5).sItem = "Solar Spotlight"
        cLight(5).iPrice = 155
        cLight(5).iAmount = 0

        cLight(6) = New clsSingleItem()
        cLight(6).sItem = "Solar Metal Rooster Sculpture"
        cLight(6).iPrice = 1450
        cLight(6).iAmount = 0

        cLight(7) = New clsSingleItem()
        cLight(7).sItem = "Hidden Spotlights"
        cLight(7).iPrice = 370
        cLight(7).iAmount = 0

        cLight(8) = New clsSingleItem()
        cLight(8).sItem = "Hampton Bay Chandelier"
        cLight(8).iPrice = 450
        cLight(8).iAmount = 0

        cLight(9) = New clsSingleItem()
        cLight(9).sItem = "Empire Crystal 9 gold Chandelier"
        cLight(9).iPrice = 1400
        cLight(9).iAmount = 0

        cLight(10) = New clsSingleItem()
        cLight(10).sItem = "Night Light Lamp Projector"
        cLight(10).iPrice = 225
        cLight(10).iAmount = 0

    End Sub


End Class

''' <summary>
''' Lookup of per-unit stats by unit name. Every property checks the same twelve names, so adding a
''' unit means adding a line to each of the eleven properties.
''' </summary>
Public Class TribalClassUnits
    ''' <summary>
    ''' There is no As clause, so each property returns an Object holding an Integer. Example total:
    ''' 10 spear plus 5 axe costs 10*50 + 5*60 = 800 wood.
    ''' </summary>
    Public ReadOnly Property wood(ByVal unit As String)
        Get
            ' The value starts at 0, so a misspelled, empty or unlisted name returns 0 instead of
            ' raising an error.
            Dim unitwood As Integer = 0

            ' These are separate If lines rather than ElseIf, so all twelve checks run on every
            ' call. If a name were listed twice, the later line would win.
            If unit = "spear" Then unitwood = 50
            If unit = "sword" Then unitwood = 30
            If unit = "axe" Then unitwood = 60
            If unit = "archer" Then unitwood = 100

            ' The blank lines split the twelve names into the same groups in every property (four,
            ' four, two, two), so the eleven lists line up when one of them is edited.
            If unit = "spy" Then unitwood = 50
            If unit = "light" Then unitwood = 125
            If unit = "marcher" Then unitwood = 250
            If unit = "heavy" Then unitwood = 200

            If unit = "ram" Then unitwood = 300
            If unit = "catapult" Then unitwood = 320

            If unit = "knight" Then unitwood = 20
            ' snob has the largest cost in each of the three resource properties (40000 wood,
            ' 50000 stone, 50000 iron), more than a hundred times the catapult's 320 wood.
            If unit = "snob" Then unitwood = 40000

            ' Every listed unit has a positive wood cost, so a 0 here can only come from an
            ' unlisted name. A Nothing argument compares like an empty string, so it also falls
            ' through to 0 rather than throwing.
            Return unitwood
        End Get
    End Property

    ''' <summary>
    ''' This property uses the same lookup pattern as wood. Example: 10 spear plus 5 axe cost 10*30
    ''' + 5*30 = 450 stone.
    ''' </summary>
    Public ReadOnly Property stone(ByVal unit As String)
        Get
            Dim unitstone As Integer = 0

            If unit = "spear" Then unitstone = 30
            If unit = "sword" Then unitstone = 30
            If unit = "axe" Then unitstone = 30
            ' The first four names all cost 30 stone, so stone alone cannot tell them apart; wood
            ' and iron can.
            If unit = "archer" Then unitstone = 30

            If unit = "spy" Then unitstone = 50
            If unit = "light" Then unitstone = 100
            If unit = "marcher" Then unitstone = 100
            If unit = "heavy" Then unitstone = 150

            If unit = "ram" Then unitstone = 200
            If unit = "catapult" Then unitstone = 400

            If unit = "knight" Then unitstone = 20
            If unit = "snob" Then unitstone = 50000

            Return unitstone
        End Get
    End Property

    ''' <summary>
    ''' Example: 10 spear plus 5 axe cost 10*10 + 5*40 = 300 iron, so that order needs 800 wood, 450
    ''' stone and 300 iron across the three resource properties.
    ''' </summary>
    Public ReadOnly Property iron(ByVal unit As String)
        Get
            Dim unitiron As Integer = 0

            If unit = "spear" Then unitiron = 10
            If unit = "sword" Then unitiron = 70
            If unit = "axe" Then unitiron = 40
            If unit = "archer" Then unitiron = 60

            If unit = "spy" Then unitiron = 20
            If unit = "light" Then unitiron = 250
            If unit = "marcher" Then unitiron = 150
            ' heavy's 600 is the highest iron cost of any unit except snob.
            If unit = "heavy" Then unitiron = 600

            If unit = "ram" Then unitiron = 200
            If unit = "catapult" Then unitiron = 100

            If unit = "knight" Then unitiron = 40
            If unit = "snob" Then unitiron = 50000

            Return unitiron
        End Get
    End Property

    ''' <summary>
    ''' Example: 100 spear plus 10 light use 100*1 + 10*4 = 140 population.
    ''' </summary>
    Public ReadOnly Property pop(ByVal unit As String)
        Get
            Dim unitpop As Integer = 0

            ' All four units in the first group take 1, so their population total equals their
            ' count.
            If unit = "spear" Then unitpop = 1
            If unit = "sword" Then unitpop = 1
            If unit = "axe" Then unitpop = 1
            If unit = "archer" Then unitpop = 1

            If unit = "spy" Then unitpop = 2
            If unit = "light" Then unitpop = 4
            If unit = "marcher" Then unitpop = 5
            If unit = "heavy" Then unitpop = 6

            If unit = "ram" Then unitpop = 5
            If unit = "catapult" Then unitpop = 8

            If unit = "knight" Then unitpop = 10
            If unit = "snob" Then unitpop = 100

            Return unitpop
        End Get
    End Property

    ''' <summary>
    ''' These values do not follow the order of any cost column. ram and catapult share 30, and snob
    ''' has the highest value at 35.
    ''' </summary>
    Public ReadOnly Property speed(ByVal unit As String)
        Get
            Dim unitspeed As Integer = 0

            If unit = "spear" Then unitspeed = 18
            ' sword's 22 is the only value in this group that is not 18.
            If unit = "sword" Then unitspeed = 22
            If unit = "axe" Then unitspeed = 18
            If unit = "archer" Then unitspeed = 18

            If unit = "spy" Then unitspeed = 9
            If unit = "light" Then unitspeed = 10
            If unit = "marcher" Then unitspeed = 10
            If unit = "heavy" Then unitspeed = 11

            If unit = "ram" Then unitspeed = 30
            If unit = "catapult" Then unitspeed = 30

            If unit = "knight" Then unitspeed = 10
            If unit = "snob" Then unitspeed = 35

            Return unitspeed
        End Get
    End Property


    ''' <summary>
    ''' Example: 10 axe plus 2 light give 10*40 + 2*130 = 660 attack.
    ''' </summary>
    Public ReadOnly Property attack(ByVal unit As String)
        Get
            Dim unitattack As Integer = 0

            If unit = "spear" Then unitattack = 10
            If unit = "sword" Then unitattack = 25
            If unit = "axe" Then unitattack = 40
            If unit = "archer" Then unitattack = 15

            ' A listed zero, like the spy's attack, looks the same to callers as the 0 returned
            ' for an unknown name.
            If unit = "spy" Then unitattack = 0
            If unit = "light" Then unitattack = 130
            If unit = "marcher" Then unitattack = 120
            If unit = "heavy" Then unitattack = 150

            ' ram has the smallest nonzero attack, 2, although its costs are among the highest of
            ' the ordinary units.
            If unit = "ram" Then unitattack = 2
            If unit = "catapult" Then unitattack = 100

            If unit = "knight" Then unitattack = 150
            If unit = "snob" Then unitattack = 30

            Return unitattack
        End Get
    End Property

    ''' <summary>
    ''' This is one of three defence properties, and one unit's values can differ widely across
    ''' them. For example, knight has 250 here, 400 in defense_cavalry and 150 in defense_archer.
    ''' </summary>
    Public ReadOnly Property defense(ByVal unit As String)
        Get
            Dim unitdefense As Integer = 0

            If unit = "spear" Then unitdefense = 15
            If unit = "sword" Then unitdefense = 50
            If unit = "axe" Then unitdefense = 10
            If unit = "archer" Then unitdefense = 50

            If unit = "spy" Then unitdefense = 2
            If unit = "light" Then unitdefense = 30
            If unit = "marcher" Then unitdefense = 40
            If unit = "heavy" Then unitdefense = 200

            If unit = "ram" Then unitdefense = 20
            If unit = "catapult" Then unitdefense = 100

            If unit = "knight" Then unitdefense = 250
            If unit = "snob" Then unitdefense = 100

            Return unitdefense
        End Get
    End Property

    ''' <summary>
    ''' This is the second of the three defence values. It uses the same names and the same 0
    ''' default as defense.
    ''' </summary>
    Public ReadOnly Property defense_cavalry(ByVal unit As String)
        Get
            ' The local name unitdefense is reused from defense, but each property declares its
            ' own, so no state is shared between them.
            Dim unitdefense As Integer = 0

            If unit = "spear" Then unitdefense = 45
            If unit = "sword" Then unitdefense = 15
            If unit = "axe" Then unitdefense = 5
            If unit = "archer" Then unitdefense = 40

            If unit = "spy" Then unitdefense = 1
            If unit = "light" Then unitdefense = 40
            If unit = "marcher" Then unitdefense = 30
            If unit = "heavy" Then unitdefense = 80

            If unit = "ram" Then unitdefense = 50
            If unit = "catapult" Then unitdefense = 50

            ' knight's 400 is the largest value in any of the three defence properties.
            If unit = "knight" Then unitdefense = 400
            If unit = "snob" Then unitdefense = 50

            Return unitdefense
        End Get
    End Property


    ''' <summary>
    ''' Example: 20 spear and 10 sword give 20*20 + 10*40 = 800 here. In defense they give 20*15 +
    ''' 10*50 = 800, and in defense_cavalry 20*45 + 10*15 = 1050.
    ''' </summary>
    Public ReadOnly Property defense_archer(ByVal unit As String)
        Get
            Dim unitdefense As Integer = 0

            If unit = "spear" Then unitdefense = 20
            If unit = "sword" Then unitdefense = 40
            If unit = "axe" Then unitdefense = 10
            ' archer's value here, 5, is the lowest of its three defence values (50, 40 and 5).
            If unit = "archer" Then unitdefense = 5

            If unit = "spy" Then unitdefense = 2
            If unit = "light" Then unitdefense = 30
            If unit = "marcher" Then unitdefense = 50
            If unit = "heavy" Then unitdefense = 180

            If unit = "ram" Then unitdefense = 20
            If unit = "catapult" Then unitdefense = 100

            If unit = "knight" Then unitdefense = 150
            If unit = "snob" Then unitdefense = 100

            Return unitdefense
        End Get
    End Property

    Public ReadOnly Property carry(ByVal unit As String)
        Get
            Dim unitcarry As Integer = 0

            ' Example: 20 spear plus 10 light carry 20*25 + 10*80 = 1300.
            If unit = "spear" Then unitcarry = 25
            If unit = "sword" Then unitcarry = 15
            If unit = "axe" Then unitcarry = 10
            If unit = "archer" Then unitcarry = 10

            ' Spy, ram, catapult and snob carry nothing, and that 0 cannot be told apart from an
            ' unknown name.
            If unit = "spy" Then unitcarry = 0
            If unit = "light" Then unitcarry = 80
            If unit = "marcher" Then unitcarry = 50
            If unit = "heavy" Then unitcarry = 50

            If unit = "ram" Then unitcarry = 0
            If unit = "catapult" Then unitcarry = 0

            ' knight's 100 is the most any listed unit carries.
            If unit = "knight" Then unitcarry = 100
            If unit = "snob" Then unitcarry = 0

            Return unitcarry
        End Get
    End Property

    ''' <summary>
    ''' Example: 10 spear give 10*1020 = 10200 in total from this value.
    ''' </summary>
    Public ReadOnly Property build_time(ByVal unit As String)
        Get
            Dim unitbuild As Integer = 0

            ' Every value in this property is a multiple of 60, for example 1020 = 17*60 and 1320
            ' = 22*60.
            If unit = "spear" Then unitbuild = 1020
            If unit = "sword" Then unitbuild = 1500
            If unit = "axe" Then unitbuild = 1320
            If unit = "archer" Then unitbuild = 1800

            If unit = "spy" Then unitbuild = 900
            If unit = "light" Then unitbuild = 1800
            If unit = "marcher" Then unitbuild = 2700
            If unit = "heavy" Then unitbuild = 3600

            If unit = "ram" Then unitbuild = 4800
            If unit = "catapult" Then unitbuild = 7200

            ' knight has the largest value in this property, above snob's 18000.
            If unit = "knight" Then unitbuild = 21600
            If unit = "snob" Then unitbuild = 18000

            ' Every listed unit has a positive build time, so a returned 0 can only mean the name
            ' matched none of the twelve lines.
            Return unitbuild
        End Get
    End Property

End Class

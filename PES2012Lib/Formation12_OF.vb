''' <summary>
''' A 2012 formation record is 2756 bytes (Data_Formations_Lenght_2012) like the 2013 one: the 2011
''' layout moved on by one 0x48 name slot for the Arabic name, so the names, takers and the first
''' plan (positions at 0x660 and 0x674, tactics at 0x710) sit where Formation13_OF reads them. The
''' members below keep the 2011 names for the same bytes.
''' </summary>
Public Class Formation12_OF
    Inherits PES2013Lib.Formation13_OF

    ''' <summary>
    ''' Four one-byte keys stored in the order B, A, Y, X as in 2011 (0x600 + 0x48): ModifierPlanJeuB
    ''' is at +0 and ModifierPlanJeuX at +3.
    ''' </summary>
    Private Offset_Strategy As Integer = &H648

    'Modifier Plan de Jeu (L2/R2 + touches) 
    Public Property ModifierPlanJeuB() As Integer
        Get
            Return Me.formationData(Me.Offset_Strategy)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuA() As Integer
        Get
            Return Me.formationData(Me.Offset_Strategy + &H1)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H1) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuY() As Integer
        Get
            Return Me.formationData(Me.Offset_Strategy + &H2)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H2) = CByte(value)
        End Set
    End Property

    Public Property ModifierPlanJeuX() As Integer
        Get
            Return Me.formationData(Me.Offset_Strategy + &H3)
        End Get
        Set(ByVal value As Integer)
            Me.formationData(Me.Offset_Strategy + &H3) = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' DebordAC and JoueurMontantAtt1..3 are the 2011 names of the four bytes at 0x64C, and the seven
    ''' tactics from Player_Support to Compactness those of the first plan's tactics block.
    ''' </summary>
    Public Property DebordAC() As Integer
        Get
            Return CB_Overlap
        End Get
        Set(ByVal value As Integer)
            CB_Overlap = value
        End Set
    End Property
    Public Property JoueurMontantAtt1() As Integer
        Get
            Return Player_Join_Attack_1
        End Get
        Set(ByVal value As Integer)
            Player_Join_Attack_1 = value
        End Set
    End Property
    Public Property JoueurMontantAtt2() As Integer
        Get
            Return Player_Join_Attack_2
        End Get
        Set(ByVal value As Integer)
            Player_Join_Attack_2 = value
        End Set
    End Property
    Public Property JoueurMontantAtt3() As Integer
        Get
            Return Player_Join_Attack_3
        End Get
        Set(ByVal value As Integer)
            Player_Join_Attack_3 = value
        End Set
    End Property
    Public Property Player_Support() As Integer
        Get
            Return Player_Support_PT1
        End Get
        Set(ByVal value As Integer)
            Player_Support_PT1 = value
        End Set
    End Property
    Public Property Support_Range() As Integer
        Get
            Return Support_Range_PT1
        End Get
        Set(ByVal value As Integer)
            Support_Range_PT1 = value
        End Set
    End Property
    Public Property Position_Switch() As Integer
        Get
            Return Position_Switch_PT1
        End Get
        Set(ByVal value As Integer)
            Position_Switch_PT1 = value
        End Set
    End Property
    Public Property Attacking_Style() As Integer
        Get
            Return Attacking_Style_PT1
        End Get
        Set(ByVal value As Integer)
            Attacking_Style_PT1 = value
        End Set
    End Property
    Public Property Pressing() As Integer
        Get
            Return Pressing_PT1
        End Get
        Set(ByVal value As Integer)
            Pressing_PT1 = value
        End Set
    End Property
    Public Property Defensive_Line() As Integer
        Get
            Return Defensive_Line_PT1
        End Get
        Set(ByVal value As Integer)
            Defensive_Line_PT1 = value
        End Set
    End Property
    Public Property Compactness() As Integer
        Get
            Return Compactness_PT1
        End Get
        Set(ByVal value As Integer)
            Compactness_PT1 = value
        End Set
    End Property

End Class

' Drives a road geometric-design helper: a help tree swaps fixed reference text into RichTextBox1,
' and calculator buttons each read their own text boxes, compute one design quantity from fixed
' constants such as g = 9.81, and write back a formatted result or a message. The handlers share
' no state. The one common piece is ValuesValid, which puts its message into the answer box it is
' given, so every caller must stop when it returns False. Several handlers blank their secondary
' answer boxes before validating, so a failed run never leaves an old figure beside a new message.
Partial Public Class Form1

    ''' <summary>
    ''' Runs when a topic is chosen in TreeView1 on the HELP tab. Every branch does the same
    ''' thing: it replaces the whole text of RichTextBox1 with fixed reference text. Nothing is
    ''' calculated, so the formulas shown are text only.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect


        ' Branches match the node's Name, not its caption, so a renamed node stops showing its
        ' text. A Name that matches no branch leaves the box as it was.
        If e.Node.Name = "Terrain Classification" Then

            ' The columns are lined up with a mix of tabs and runs of spaces, so the layout holds
            ' only for the box's current font and tab stops. Changing the length of any cell
            ' shifts everything to its right.
            Me.RichTextBox1.Text = vbCrLf & " S.No." & vbTab & "     Terrain Classification" & vbTab & "     Percent cross slope of the country" & vbCrLf & vbCrLf & "  1" & vbTab & "                Plain" & vbTab & "                                       0-10" & vbCrLf & vbCrLf & "  2" & vbTab & "               Rolling" & vbTab & "                                      10-25" & vbCrLf & vbCrLf & "  3" & vbTab & "          Mountainous" & vbTab & "                                      25-60" & vbCrLf & vbCrLf & "  4" & vbTab & "                Steep" & vbTab & "                                Greater than 60" & vbCrLf

        ElseIf e.Node.Name = "Speed for UR" Then
            ' These four speeds are the same numbers as the urban array in Button1_Click. The two
            ' are separate copies, so a change to one has to be made in the other.
            Me.RichTextBox1.Text = vbCrLf & "      Classification" & vbTab & "                       Design Speed (km/hr)" & vbCrLf & vbCrLf & "         Arterial" & vbTab & "                                                  80" & vbCrLf & vbCrLf & "       Sub-arterial" & vbTab & "                                      60" & vbCrLf & vbCrLf & "     Collector Street" & vbTab & "                                      50" & vbCrLf & vbCrLf & "       Local Street" & vbTab & "                                      30" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "*" & vbCrLf & "1) For divided highways, running speeds of vehicles are in general higher and, therefore, in such cases a higher value may be adopted." & vbCrLf & vbCrLf & "2) Lower value of design speed may be adopted based odd terrain coditions or heavy rainfall conditions at the place of construction." & vbCrLf & vbCrLf & "3) Values of Design Speed are taken from 'GEOMETRIC DESIGN STANDARDS FOR URBAN ROADS IN PLAINS (IRC: 86-1983)'."

        ElseIf e.Node.Name = "Speed for VR" Then
            ' Each row lists Ruling then Min. for the four terrains, in the same order as the
            ' rural array in Button1_Click, which is a separate copy of these figures.
            Me.RichTextBox1.Text = "S.No.    Road Classification" & vbTab & "                       Design Speed (km/hr)" & vbCrLf & vbCrLf & "                                                         Plain                Rolling             Mountainous              Steep" & vbCrLf & vbCrLf & "                                                   Ruling  Min.     Ruling   Min.      Ruling   Min.      Ruling  Min. " & vbCrLf & vbCrLf & "1" & vbTab & "National and State  " & vbTab & "     100" & vbTab & "       80" & vbTab & "           80" & vbTab & "65" & vbTab & "      50       40" & vbTab & "          40       30" & vbCrLf & "            Highways" & vbCrLf & vbCrLf & "2" & vbTab & "Major District Roads       80        65" & vbTab & "            65" & vbTab & " 50" & vbTab & "      40       30" & vbTab & "          30       20" & vbCrLf & vbCrLf & "3" & vbTab & "Other District Roads       65" & vbTab & "        50" & vbTab & "50" & vbTab & " 40" & vbTab & "      30" & vbTab & "     25" & vbTab & "          25       20" & vbCrLf & vbCrLf & "4" & vbTab & "Village Roads" & vbTab & "        50        40" & vbTab & " 40" & vbTab & " 35  " & vbTab & "      25" & vbTab & "     20" & vbTab & "          25       20" & vbCrLf & vbCrLf & "*" & vbCrLf & "1) Choice of design speed depends on the function of the road and also terrain conditions." & vbCrLf & vbCrLf & "2) Values of Design Speed are taken from 'GEOMETRIC DESIGN STANDARDS FOR RURAL (NON-URBAN) HIGHWAYS (IRC: 73-1980)'." & vbCrLf & vbCrLf

        ElseIf e.Node.Name = "Sight dist" Then
            Me.RichTextBox1.Text = "" & vbCrLf & "SIGHT DISTANCE: Actual distance along the road surface, which driver from specific height above the carriage way has visibility of the stationary or moving object." & vbCrLf & vbCrLf & "-> Three types of sight distances are relevant insofar as the design of summit vertical curves and visibility at the horizontal curves: " & vbCrLf & vbCrLf & "Stopping Sight Distance (SSD); " & vbCrLf & vbCrLf & "Overtaking Sight Distance (OSD); and " & vbCrLf & vbCrLf & "Intermediate Sight Distance (ISD)." & vbCrLf & vbCrLf & "CRITERIA FOR MEASURING SIGHT DISTANCE" & vbCrLf & vbCrLf & "S.No." & vbTab & "                  Sight Distance" & vbTab & "              Driver’s eye height" & vbTab & "            Height of object" & vbCrLf & vbCrLf & "1" & vbTab & "   Safe stopping sight distance" & vbTab & "                1.2 m" & vbTab & "                    0.15 m" & vbCrLf & vbCrLf & "2" & vbTab & "   Overtaking sight distance" & vbTab & "                1.2 m" & vbTab & "                    1.2 m" & vbCrLf & vbCrLf & "3" & vbTab & "   Intermediate sight distance" & vbTab & "                1.2 m" & vbTab & "                    1.2 m" & vbCrLf & vbCrLf & vbCrLf & "-> For valley curves, the design is governed by night visibility which is reckoned in terms of the Headlight Sight Distance. " & vbCrLf & vbCrLf & "In designing valley curves, the following criteria of measurement should be followed as regards the headlight sight distance:" & vbCrLf & vbCrLf & "a) height of headlight above road surface is 0.75 m." & vbCrLf & vbCrLf & "b) the useful beam of headlight is upto one degree upwards from the grade of the road; and" & vbCrLf & vbCrLf & "c) the height of object is nil." & vbCrLf

        ElseIf e.Node.Name = "SSD" Then
            ' Button2_Click resolves the ± as + for the vehicle going up the grade and − for the
            ' opposing one. The friction table is only shown here; Button2_Click takes f from the
            ' user.
            Me.RichTextBox1.Text = vbCrLf & "Stopping Sight Distance is the clear distance ahead needed by a driver to bring his vehicle to a stop before meeting a stationary object in his path. " & vbCrLf & vbCrLf & "Minimum stopping sight distance is given by the sum of: (i) distance travelled during the perception and brake reaction time and (ii) the braking distance." & vbCrLf & vbCrLf & "                                                      SSD = (v*t)+ (v^2 / 2*g*(f±0.01n)) " & vbCrLf & vbCrLf & "where v is the speed of the vehicle, f is the coefficient of longitudinal friction, t is the reaction time and n is the gradient" & vbCrLf & vbCrLf & "COEFFICIENT OF LONGITUDINAL FRICTION (f)" & vbCrLf & vbCrLf & "Speed (kmph)         20" & vbTab & " 30" & vbTab & "  40" & vbTab & " 50" & vbTab & " 60" & vbTab & "80" & vbTab & "100" & vbCrLf & "f" & vbTab & "                     0.4" & vbTab & "0.4 " & vbTab & "0.38" & vbTab & "0.37" & vbTab & "0.36" & vbTab & "0.35" & vbTab & "0.35" & vbCrLf

        ElseIf e.Node.Name = "OSD" Then
            ' Button3_Click follows these steps with v2 as the slow vehicle and a separate box for
            ' the oncoming speed, and it shows the 3× and 5× zone lengths alongside.
            Me.RichTextBox1.Text = vbCrLf & "Overtaking sight distance is the minimum sight distance that should be available to a driver on a two-way road to enable him to overtake another vehicle safely." & vbCrLf & " " & vbCrLf & "Optimum condition for design is one in which the overtaking driver can follow the vehicle ahead for a short time while he assesses his chances for overtaking, pulls out his vehicle, overtakes the other vehicle at design speed of the highway, and returns to his own side of the road before meeting any oncoming vehicle from the opposite direction travelling at the same speed." & vbCrLf & vbCrLf & "OSD = d1+d2+d3 " & vbCrLf & "where " & vbCrLf & "d1 is the distance travelled by overtaking vehicle in reaction time t with speed v2 (speed of slow moving vehicle before it)." & vbCrLf & "d1 = v2*t" & vbCrLf & vbCrLf & "d2 is the distance traveled by the overtaking vehicle during the actual overtaking operation." & vbCrLf & "d2 = 2*s + v2*(4s/a)^0.5" & vbCrLf & vbCrLf & "d3 is the distance traveled by on-coming vehicle during overtaking operation. " & vbCrLf & "d3 = v*(4s/a)^0.5" & vbCrLf & vbCrLf & "s is the spacing between overtaking vehicle and vehicle before it." & vbCrLf & "s = 0.7*v2 + 6" & vbCrLf & vbCrLf & "a is acceleration of the overtaking vehicle." & vbCrLf & " " & vbCrLf & "Minimum overtaking zone = 3 times OSD" & vbCrLf & vbCrLf & "Maximum overtaking zone = 5 times OSD" & vbCrLf & vbCrLf & "*" & vbCrLf & "1) On divided highways, d3 need not be considered" & vbCrLf & vbCrLf & "2) As per IRC suggestions, on divided highways with four or more lanes, it is not necessary to provide the OSD, but only SSD is sufficient." & vbCrLf

        ElseIf e.Node.Name = "ISD" Then
            Me.RichTextBox1.Text = vbCrLf & "Intermediate sight distance is defined as twice the safe stopping sight distance. " & vbCrLf & vbCrLf & "It is the experience that intermediate sight distance affords reasonable opportunities to drivers to overtake with caution." & vbCrLf & vbCrLf & "On undivided roads, in general, intermediate sight distance should be provided where vehicles are permitted to cross the centre line." & vbCrLf

        ElseIf e.Node.Name = "HSD" Then
            Me.RichTextBox1.Text = vbCrLf & "For night travel the design must ensure that the roadway ahead, within the view of the driver, is illuminated by vehicle headlights to a sufficient length enabling the vehicle to brake to a stop if necessary. " & vbCrLf & vbCrLf & "This distance, called the Headlight sight distance, should at least equal the safe stopping sight distance."

        ElseIf e.Node.Name = "transition" Then


            ' Button4_Click computes the same three lengths and takes the largest. It uses the
            ' full (W+We)*e*N form of Ls2 rather than the halved one, with W taken as 3.5 m a
            ' lane.
            Me.RichTextBox1.Text = vbCrLf & "Transition curve is a curve in plan which is provided to change the horizontal alignment from straight to circular curve gradually means the radius of transition curve varies between infinity to R or R to infinity." & vbCrLf & vbCrLf & "Minimum length of the transition curve should be determined from the following three considerations and the maximum of the three values is to be adopted for design:" & vbCrLf & vbCrLf & "1) Ls1 = (0.0215*V^3/(C*R)) " & vbCrLf & vbCrLf & "where Ls1 is the length of transition curve in m" & vbCrLf & vbCrLf & "R is the radius of the curve in m" & vbCrLf & vbCrLf & "C is the rate of change of centrifugal acceleration" & vbCrLf & "C = 80/(75+V) " & vbCrLf & "Cmin = 0.5 and Cmax = 0.8" & vbCrLf & vbCrLf & "V is the design speed in km/hr" & vbCrLf & vbCrLf & "2) Ls2 = (W+We)*e*N" & vbCrLf & vbCrLf & "where Ls2 is the length of transition curve in m" & vbCrLf & vbCrLf & "E is the raise of the outer edge with respect to inner edge. " & vbCrLf & "E = (W+We)*e" & vbCrLf & vbCrLf & "W is the normal width of pavement in m" & vbCrLf & vbCrLf & "We is the extra width of pavement in m" & vbCrLf & vbCrLf & "e is the rate of super elevation" & vbCrLf & vbCrLf & "1 in N is the allowable rate of introduction of super elevation." & vbCrLf & vbCrLf & "* If the pavement outer edge is raised and inner edge is depressed with respect to center of pavement then," & vbCrLf & "Ls2 = [(W+We)*e*N]/2" & vbCrLf & vbCrLf & "3) By empirical formulae suggested by IRC:" & vbCrLf & vbCrLf & "For plain and ruling terrains:" & vbCrLf & "Ls3 = 2.7*V^2/R" & vbCrLf & vbCrLf & "For mountainous and steep terrains:" & vbCrLf & "Ls3 = V^2/R " & vbCrLf & vbCrLf & "where Ls3 is the length of transition curve in m" & vbCrLf & vbCrLf & "V is the design speed in km/hr" & vbCrLf & vbCrLf & "R is the radius of the curve in m" & vbCrLf & vbCrLf & "Ls = max(Ls1,Ls2,Ls3)"

        ElseIf e.Node.Name = "summit" Then


            ' Button5_Click evaluates these cases by first computing the L > S form and falling
            ' back to the L < S form when that result is not longer than S.
            Me.RichTextBox1.Text = vbCrLf & "SUMMIT CURVES are vertical curves with gradient upwards." & vbCrLf & vbCrLf & "The length of summit curves is governed by the choice of sight distance. The length is calculated on the basis of the following formulae:" & vbCrLf & vbCrLf & "-> For safe stopping sight distance – " & vbCrLf & vbCrLf & "Case (i):" & vbCrLf & "When the length of the curve exceeds the required sight distance, i.e. L > S" & vbCrLf & "L = N*S^2/((2H)^0.5 + (2h)^0.5)^2" & vbCrLf & vbCrLf & "where L = length of summit curve in m" & vbCrLf & "N = deviation angle, i.e. the algebraic difference between the two grades" & vbCrLf & "S = sight distance in m" & vbCrLf & "H = height of eye level of driver above roadway surface in m ≈ 1.2 m" & vbCrLf & "h = height of subject above the pavement surface in m ≈ 0.15 m" & vbCrLf & vbCrLf & "Case (ii):" & vbCrLf & "When the length of the curve is less than the required sight distance, i.e. L < S" & vbCrLf & "L = 2*S - ((2H)^0.5 + (2h)^0.5)^2/N" & vbCrLf & vbCrLf & "-> For intermediate or overtaking sight distance" & vbCrLf & vbCrLf & "Case (i): " & vbCrLf & "When the length of the curve exceeds the required sight distance, i.e. L > S" & vbCrLf & "L = N*S^2 / 8*H " & vbCrLf & vbCrLf & "Case (ii):" & vbCrLf & "When the length of the curve is less than the required sight distance, i.e. L < S" & vbCrLf & "L = 2S – 8*H/N" & vbCrLf


        ElseIf e.Node.Name = "valley" Then


            ' Button6_Click computes either the comfort length or the headlight length from these
            ' formulas, depending on its radio button.
            Me.RichTextBox1.Text = vbCrLf & "VALLEY CURVES or sag curves are vertical curves with convexity downwards." & vbCrLf & vbCrLf & "The length of the valley transition curve is designed based on two criteria -" & vbCrLf & vbCrLf & "-> Comfort criteria: The curve is made fully transitional by providing two similar transition curves of equal length" & vbCrLf & vbCrLf & "Ls = (N*v^3/c)^1/2" & vbCrLf & vbCrLf & "L = 2*Ls" & vbCrLf & vbCrLf & "where L is the total length of valley curve in m" & vbCrLf & "N is the deviation angle in radians or tangent of the deviation angle or the algebraic difference in grades" & vbCrLf & "c is the allowable rate of change of centrifugal acceleration to fulfil the comfort condition at valley curve = 0.6 m/sec^3" & vbCrLf & "v is the design speed in m/sec" & vbCrLf & vbCrLf & "-> Safety criteria: The length of valley curves should be such that for night travel, the headlight beam distance is equal to the stopping sight distance." & vbCrLf & vbCrLf & "For headlight sight distance – " & vbCrLf & vbCrLf & "Case (i):" & vbCrLf & "When the length of the curve exceeds the required sight distance, i.e. L > S" & vbCrLf & "L = N*S^2/(1.5 + 0.035*S)" & vbCrLf & vbCrLf & "where L = length of valley curve in m" & vbCrLf & "N = deviation angle, i.e. the algebraic difference between the two grades" & vbCrLf & "S = sight distance in m" & vbCrLf & vbCrLf & "Case (ii):" & vbCrLf & "When the length of the curve is less than the required sight distance, i.e. L < S" & vbCrLf & "L = 2*S – ((1.5 + 0.035*S)/N)" & vbCrLf

        ElseIf e.Node.Name = "Extra Widening" Then

            ' Button4_Click uses the last, large-radius form of this total widening and feeds it
            ' into Ls2 as We.
            Me.RichTextBox1.Text = vbCrLf & "Extra widening refers to the additional width of carriageway that is required on a curved section of a road over and above that required on a straight alignment." & vbCrLf & vbCrLf & "At sharp horizontal curves, it is necessary to widen the carriageway to provide for safe passage of vehicles. The widening required has two components: " & vbCrLf & vbCrLf & "(i) Mechanical widening to compensate the extra width occupied by a vehicle on the curve due to tracking of the rear wheels, and " & vbCrLf & vbCrLf & "(ii) Psychological widening to permit easy crossing of vehicles since vehicles in a lane tend to wander more on a curve than on a straight reach." & vbCrLf & vbCrLf & "Mechanical widening -   " & vbCrLf & vbCrLf & "Wm = L^2 /(2R2 – Wm)" & vbCrLf & vbCrLf & "where " & vbCrLf & "R1 is the radius of the outer track line of the rear wheel" & vbCrLf & "R2 is the radius of the outer track line of the front wheel" & vbCrLf & "L is the distance between the front and rear wheel = 6.4 m " & vbCrLf & "n is the number of lanes" & vbCrLf & vbCrLf & "If a road has n lanes, the extra widening should be provided on each lane. Therefore, the extra widening of a road with n lanes is given by, " & vbCrLf & vbCrLf & "Wm = n*L^2 /(2R2 – Wm)" & vbCrLf & vbCrLf & "For large radius, R2 ≈ R, which is the mean radius of the curve, then Wm is given by: " & vbCrLf & vbCrLf & "Wm = n*L^2/ 2R" & vbCrLf & vbCrLf & "Psychological widening -" & vbCrLf & vbCrLf & "IRC proposed an empirical relation for the psychological widening at horizontal curves Wps:" & vbCrLf & vbCrLf & "Wps = V/(9.5*R^0.5)" & vbCrLf & vbCrLf & "where " & vbCrLf & "R is the mean radius of the outer track line in m " & vbCrLf & "V is the design speed in km/hr" & vbCrLf & vbCrLf & "Therefore, the total widening needed at a horizontal curve We is:" & vbCrLf & vbCrLf & "We = Wm + Wps " & vbCrLf & "       = (n*L^2/ 2R) + (V/(9.5*R^0.5))" & vbCrLf

        ElseIf e.Node.Name = "Superelevation" Then


            ' CALCULATE_E_BUTTON_Click carries out the first three design steps with emax = 0.07
            ' and f = 0.15. The terrain limits and the camber table are shown only.
            Me.RichTextBox1.Text = vbCrLf & "SUPER ELEVATION is the amount by which the outer edge of a curve on a road is banked above the inner edge." & vbCrLf & vbCrLf & "It is provided to counter-act the effect of centrifugal force and reduce the tendency of vehicle to overturn and to skid laterally outwards." & vbCrLf & vbCrLf & "On balancing various forces acting on the vehicle: " & vbCrLf & vbCrLf & "e + f = v^2/(g*R)" & vbCrLf & vbCrLf & "where " & vbCrLf & "e = rate of super elevation in %" & vbCrLf & "f = lateral friction factor = 0.15" & vbCrLf & "V = velocity of vehicle in m/s" & vbCrLf & "g = acceleration due to gravity = 9.81 m/s^2" & vbCrLf & "R = radius of circular curve in m" & vbCrLf & vbCrLf & "DESIGN OF SUPER ELEVATION:" & vbCrLf & vbCrLf & "There are four steps involved in the design of super elevation - " & vbCrLf & vbCrLf & "-> Calculate the super elevation necessary for 75% design speed assuming no lateral friction is developed." & vbCrLf & vbCrLf & "e = (0.75*v)^2/(g*R)" & vbCrLf & vbCrLf & "If e value is less than emax = 0.07, provide calculated e value." & vbCrLf & vbCrLf & "-> Or if e > emax , let e= 0.07 and check for lateral friction factor for the known value of e." & vbCrLf & vbCrLf & "f = (v^2/(g*R)) – 0.07" & vbCrLf & vbCrLf & "If f < 0.15, e = 0.07 is safe." & vbCrLf & vbCrLf & "-> But if f > 0.15, then restrict the values to f = 0.15, e = 0.07 and find the allowable speed" & vbCrLf & vbCrLf & "Va = (0.22*g*R)^0.5  m/sec" & vbCrLf & vbCrLf & "MAXIMUM SUPER ELEVATION" & vbCrLf & vbCrLf & "Superelevation obtained from the above expression should however be kept limited to the following values: " & vbCrLf & vbCrLf & "(a) In plain and rolling terrain - 7 per cent" & vbCrLf & vbCrLf & "(b) In snow-bound areas - 7 per cent" & vbCrLf & vbCrLf & "(c) In hilly areas not bound by snow - 10 per cent" & vbCrLf & vbCrLf & "MINIMUM SUPER ELEVATION" & vbCrLf & vbCrLf & "Minimum super elevation = Camber or cross slope" & vbCrLf & vbCrLf & "CAMBER/CROSSFALL VALUES FOR DIFFERENT ROAD SURFACE TYPES" & vbCrLf & vbCrLf & "S.No." & vbTab & "                    Surface type" & vbTab & "                                                       Camber/crossfall" & vbCrLf & vbCrLf & "1" & vbTab & "High type bituminous surfacing or cement concrete" & vbTab & "1.7 – 3 % (1 in 60 to 1 in 50)" & vbCrLf & vbCrLf & "2" & vbTab & "Thin bituminous surfacing" & vbTab & "                                                 2 – 2.5 % (1 in 50 to 1 in 40)" & vbCrLf & vbCrLf & "3" & vbTab & "Water bound macadam, gravel" & vbTab & "                                     2.5 – 3 % (1 in 40 to 1 in 33)" & vbCrLf & vbCrLf & "4" & vbTab & "Earth" & vbTab & "                                                                                     3 - 4 % (1 in 33 to 1 in 25)" & vbCrLf

        End If


    End Sub

    ''' <summary>
    ''' True when every box holds a number; otherwise the answer box shows the message instead.
    ''' </summary>
    Private Function ValuesValid(answer As TextBox, ParamArray boxes() As TextBox) As Boolean
        ' Enumerable.All stops at the first non-numeric box and returns True for an empty list, so
        ' a call with no boxes always passes. The message overwrites the answer box, which callers
        ' pass as the box their result would go into.
        If boxes.All(Function(box) IsNumeric(box.Text)) Then Return True
        answer.Text = "ENTER VALID VALUES"
        Return False
    End Function

    ''' <summary>
    ''' The speed is looked up, not computed: the combo indexes pick one cell of these tables, and
    ''' the integer is shown with two decimals, so 80 appears as 80.00.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Rural design speeds (IRC: 73-1980), a row a road type: Ruling and Min. for Plain,
        ' Rolling, Mountainous and Steep terrain.
        Dim rural(,) As Integer = {{100, 80, 80, 65, 50, 40, 40, 30}, {80, 65, 65, 50, 40, 30, 30, 20}, {65, 50, 50, 40, 30, 25, 25, 20}, {50, 40, 40, 35, 25, 20, 25, 20}}
        ' Urban design speeds (IRC: 86-1983): Arterial, Sub arterial, Collector and Local Street.
        Dim urban() As Integer = {80, 60, 50, 30}

        ' Worked column for the rural table: Rolling is terrain index 1, so rainfall index 1 gives
        ' column 2*1+1−1 = 2, Rolling's Ruling speed, and rainfall index 0 gives column 3, its
        ' Min. speed. Steep (index 3) with rainfall index 0 reaches the last column, 7.
        If Me.RadioButton1.Checked Then
            ' A rural speed needs the type, the terrain and the rainfall.
            If Me.TYPE_R_COMBO.SelectedIndex < 0 OrElse Me.TERRAIN_R_COMBO.SelectedIndex < 0 OrElse Me.RAINFALL_R_COMBO.SelectedIndex < 0 Then
                ' The message goes into the result box itself, replacing any earlier speed.
                Me.VELCALC_TEXT.Text = "SELECT ALL OPTIONS"
                Exit Sub
            End If
            ' Low rainfall (the 2nd item) takes the Ruling speed, Heavy the Min. speed beside it.
            Me.VELCALC_TEXT.Text = rural(Me.TYPE_R_COMBO.SelectedIndex, 2 * Me.TERRAIN_R_COMBO.SelectedIndex + 1 - Me.RAINFALL_R_COMBO.SelectedIndex).ToString("0.00")
        ElseIf Me.TYPE_U_COMBO.SelectedIndex < 0 Then
            ' The urban path reads only the type combo, so the terrain and rainfall choices are
            ' ignored there.
            Me.VELCALC_TEXT.Text = "SELECT ALL OPTIONS"
        Else
            ' One urban speed a class, whatever the terrain and rainfall.
            Me.VELCALC_TEXT.Text = urban(Me.TYPE_U_COMBO.SelectedIndex).ToString("0.00")
        End If
    End Sub

    ''' <summary>
    ''' On bad input the message lands in kmph_text, the output box. Example: 10 m/s gives 36.00.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' m/s to km/h.
        If Not ValuesValid(Me.kmph_text, Me.mps_text) Then Exit Sub
        Me.kmph_text.Text = (CDbl(Me.mps_text.Text) * 3.6).ToString("0.00")
    End Sub

    ''' <summary>
    ''' Example: 36 km/h gives 10.00. Each box of the pair is the other's output, so a message left
    ''' in one fails validation when converting back until a number is typed over it.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' km/h to m/s.
        If Not ValuesValid(Me.mps_text, Me.kmph_text) Then Exit Sub
        Me.mps_text.Text = (CDbl(Me.kmph_text.Text) / 3.6).ToString("0.00")
    End Sub

    ''' <summary>
    ''' With g = 9.81 m/s², speeds must be in m/s and reaction times in seconds for the sum to come
    ''' out in metres. Only the first vehicle's boxes are checked here; the second vehicle's are
    ''' checked only when the undivided option is chosen.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not ValuesValid(Me.SSD_ANS_TEXT, Me.VEL1_TEXT, Me.REACTION1_TEXT, Me.FRICTION_TEXT, Me.GRADIENT_TEXT) Then Exit Sub
        Dim f As Double = CDbl(Me.FRICTION_TEXT.Text)
        Dim n As Double = CDbl(Me.GRADIENT_TEXT.Text)

        ' 1st vehicle: v*t in the reaction time, then v^2/(2g(f + 0.01n)) braking up the grade.
        Dim v1 As Double = CDbl(Me.VEL1_TEXT.Text)
        ' Example: v1 = 20 m/s, t = 2.5 s, f = 0.35 and n = 0 give 50 + 400/(19.62*0.35) = 50 +
        ' 58.25 = 108.25 m. If f + 0.01n is zero, the Double division yields Infinity rather than
        ' an exception.
        Dim ssd As Double = v1 * CDbl(Me.REACTION1_TEXT.Text) + v1 ^ 2 / (2 * 9.81 * (f + 0.01 * n))

        ' Undivided: the 2nd vehicle comes the other way and meets the opposite grade.
        If Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Checked Then
            ' A bad second-vehicle value replaces the result with the message, dropping the first
            ' vehicle's distance already worked out.
            If Not ValuesValid(Me.SSD_ANS_TEXT, Me.VEL2_TEXT, Me.REACTION2_TEXT) Then Exit Sub
            Dim v2 As Double = CDbl(Me.VEL2_TEXT.Text)
            ' Example: both vehicles at 20 m/s, t = 2.5 s, f = 0.35 and n = 2. The first gives 50
            ' + 400/7.2594 = 105.10 and the second 50 + 400/6.4746 = 111.78, shown as 216.88 m.
            ' With n = 0 it would be twice 108.25, that is 216.50.
            ssd += v2 * CDbl(Me.REACTION2_TEXT.Text) + v2 ^ 2 / (2 * 9.81 * (f - 0.01 * n))
        End If
        Me.SSD_ANS_TEXT.Text = ssd.ToString("0.00")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The zone boxes hold a value only when an OSD is found.
        Me.MINOSD_TEXT_ANS.Text = ""
        Me.MAX_OSD_ANS.Text = ""
        ' All seven boxes must be numeric even when a path never reads some of them. Examples are
        ' the oncoming speed when RadioButton6 is not checked, and the lane count when
        ' RadioButton5 is not checked, since AndAlso skips reading it.
        If Not ValuesValid(Me.OSD_ANS_TEXT, Me.VEL1_OSD_TEXT, Me.VEL2_OSD_TEXT, Me.VEL3_OSD_TEXT, Me.REACTION_OSD_TEXT, Me.ACCN_OSD_TEXT, Me.LANESNO_TEXT) Then Exit Sub

        ' Divided highways with four or more lanes need only the SSD.
        If Me.RadioButton5.Checked AndAlso CDbl(Me.LANESNO_TEXT.Text) >= 4 Then
            ' The lane count is compared as a Double, so 4 or any larger figure, including 4.5,
            ' skips the calculation and leaves the zone boxes blank.
            Me.OSD_ANS_TEXT.Text = "NOT NEEDED, SSD IS ENOUGH"
            Exit Sub
        End If
        ' Nobody overtakes a vehicle that is as fast as the overtaking one.
        Dim v2 As Double = CDbl(Me.VEL2_OSD_TEXT.Text)
        ' VEL1 is read only for this check; the distances below use v2 and the oncoming speed.
        If CDbl(Me.VEL1_OSD_TEXT.Text) <= v2 Then
            Me.OSD_ANS_TEXT.Text = "NO OVERTAKING AT THESE VELOCITIES"
            Exit Sub
        End If

        ' Spacing s = 0.7*v2 + 6 and overtaking time T = (4s/a)^0.5.
        Dim s As Double = 0.7 * v2 + 6
        ' Example: v2 = 10 m/s, a = 1 m/s² and t = 2 s give s = 13 m and T = √52 = 7.21 s, so d1 =
        ' 20, d2 = 26 + 72.11 and OSD = 118.11 m. With an oncoming 20 m/s on an undivided road, d3
        ' adds 144.22 for 262.33 m, and the zones read 786.99 and 1311.65.
        Dim time As Double = Math.Sqrt(4 * s / CDbl(Me.ACCN_OSD_TEXT.Text))
        ' d1 = v2*t in the reaction time, d2 = 2s + v2*T while overtaking.
        Dim osd As Double = v2 * CDbl(Me.REACTION_OSD_TEXT.Text) + 2 * s + v2 * time
        ' d3 = v3*T of the oncoming vehicle, on undivided roads only.
        If Me.RadioButton6.Checked Then osd += CDbl(Me.VEL3_OSD_TEXT.Text) * time

        ' The overtaking zone is 3 to 5 times the OSD.
        Me.OSD_ANS_TEXT.Text = osd.ToString("0.00")
        Me.MINOSD_TEXT_ANS.Text = (3 * osd).ToString("0.00")
        Me.MAX_OSD_ANS.Text = (5 * osd).ToString("0.00")
    End Sub

    ''' <summary>
    ''' TextBox6 gets e, TextBox7 gets f, and VEL_E_ANS_TEXT gets a speed in m/s. The last two are
    ''' blanked first, so invalid input leaves only the message in TextBox6. The velocity box is
    ''' read in km/h and divided by 3.6 for the formulas.
    ''' </summary>
    Private Sub CALCULATE_E_BUTTON_Click(sender As Object, e As EventArgs) Handles CALCULATE_E_BUTTON.Click
        Me.TextBox7.Text = ""
        Me.VEL_E_ANS_TEXT.Text = ""
        If Not ValuesValid(Me.TextBox6, Me.VELOCITY_E_TEXT, Me.RADIUS_E_TEXT) Then Exit Sub
        Dim v As Double = CDbl(Me.VELOCITY_E_TEXT.Text) / 3.6
        ' Without the cap, e takes 0.5625 of v²/(gR) and f the remaining 0.4375, so f is never
        ' negative. Once e is capped at 0.07, f takes all the rest.
        Dim gR As Double = 9.81 * CDbl(Me.RADIUS_E_TEXT.Text)

        ' Superelevation for 75% of the design speed with no friction, at most emax = 0.07.
        Dim elevation As Double = Math.Min((0.75 * v) ^ 2 / gR, 0.07)
        ' The friction left for the full speed.
        Dim friction As Double = v ^ 2 / gR - elevation
        ' Past f = 0.15 the curve is safe only at the allowable speed Va = (0.22*g*R)^0.5.
        If friction > 0.15 Then
            ' 0.22 is emax 0.07 plus f 0.15, so Va is the speed at which e + f = v²/(gR) balances
            ' with both at their limits. Example: 80 km/h (22.22 m/s) on R = 200 m gives gR = 1962
            ' and e = 0.1416, capped to 0.07. Then f = 0.2517 − 0.07 = 0.1817 > 0.15, so the boxes
            ' show 0.0700, 0.1500 and Va = √431.64 = 20.78 m/s.
            friction = 0.15
            v = Math.Sqrt(0.22 * gR)
        End If
        ' When f stays within 0.15, the speed shown is the design speed converted to m/s.
        Me.TextBox6.Text = elevation.ToString("0.0000")
        Me.TextBox7.Text = friction.ToString("0.0000")
        Me.VEL_E_ANS_TEXT.Text = v.ToString("0.00")
    End Sub

    ''' <summary>
    ''' Speed is read in km/h, as the C and Ls formulas expect. SUPERELE_TR_TEXT is used as e, and
    ''' GRADIENT_TR_TEXT as N in the 1-in-N rate of introducing superelevation. TextBox12 takes Ls
    ''' and TextBox13 the extra width, which is blanked first so a failed run leaves only the
    ''' message.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.TextBox13.Text = ""
        If Not ValuesValid(Me.TextBox12, Me.VEL_TR_TEXT, Me.RADIUS_TR_TEXT, Me.GRADIENT_TR_TEXT, Me.LANESNO_TR_TEXT, Me.WHEELBASE_TR_TEXT, Me.SUPERELE_TR_TEXT) Then Exit Sub
        ' The terrain combo is checked after the numbers, so number errors are reported first.
        If Me.TERRAIN_TR_COMBO.SelectedIndex < 0 Then
            Me.TextBox12.Text = "SELECT THE TERRAIN"
            Exit Sub
        End If
        Dim speed As Double = CDbl(Me.VEL_TR_TEXT.Text)
        Dim radius As Double = CDbl(Me.RADIUS_TR_TEXT.Text)
        Dim lanes As Double = CDbl(Me.LANESNO_TR_TEXT.Text)

        ' Extra widening: mechanical n*l^2/(2R) plus psychological V/(9.5*R^0.5).
        Dim extraWidth As Double = lanes * CDbl(Me.WHEELBASE_TR_TEXT.Text) ^ 2 / (2 * radius) + speed / (9.5 * Math.Sqrt(radius))
        ' Ls1 from the rate of change of centrifugal acceleration C = 80/(75+V), kept within 0.5 and 0.8.
        Dim c As Double = Math.Min(0.8, Math.Max(0.5, 80 / (75 + speed)))
        ' C is held within 0.5 to 0.8: 50 km/h gives 80/125 = 0.64 unchanged, 100 km/h gives 0.457
        ' raised to 0.5, and 20 km/h gives 0.842 lowered to 0.8.
        Dim ls1 As Double = 0.0215 * speed ^ 3 / (c * radius)
        ' Ls2 from the rate of introduction of superelevation, 3.5 m a lane raised about the inner edge.
        Dim ls2 As Double = (3.5 * lanes + extraWidth) * CDbl(Me.SUPERELE_TR_TEXT.Text) * CDbl(Me.GRADIENT_TR_TEXT.Text)
        ' Ls3, IRC's empirical formula: 2.7*V^2/R for plain and rolling, V^2/R for hilly and steep terrain.
        Dim ls3 As Double = If(Me.TERRAIN_TR_COMBO.SelectedIndex < 2, 2.7, 1) * speed ^ 2 / radius

        ' Example: V = 80, R = 250, 2 lanes, wheelbase 6.1, e = 0.07, N = 150 and the first
        ' terrain. We = 0.149 + 0.533 = 0.68 and C = 0.516, so Ls1 = 11008/129.03 = 85.31, Ls2 =
        ' 7.681*0.07*150 = 80.66 and Ls3 = 2.7*6400/250 = 69.12. Ls shows 85.31.
        Me.TextBox12.Text = Math.Max(ls1, Math.Max(ls2, ls3)).ToString("0.00")
        Me.TextBox13.Text = extraWidth.ToString("0.00")
    End Sub

    ''' <summary>
    ''' When neither the SSD nor the ISD button is checked, the OSD box is read, so the OSD radio
    ''' button is never itself tested. The object-height box is validated in every case, although
    ''' its value is used only for SSD.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Only the box of the chosen sight distance is read.
        Dim sight As TextBox = If(Me.SSD_BUTTON_SC.Checked, Me.SSD_SC_TEXT, If(Me.ISD__BUTTON_SC.Checked, Me.ISD_SC_TEXT, Me.OSD_SC_TEXT))
        If Not ValuesValid(Me.LENGTH_SC_ANS_TEXT, Me.DA_SC_TEXT, Me.HEIGHT_SC_TEXT, Me.h_SC_TEXT, sight) Then Exit Sub
        Dim n As Double = CDbl(Me.DA_SC_TEXT.Text)
        Dim s As Double = CDbl(sight.Text)
        Dim eye As Double = CDbl(Me.HEIGHT_SC_TEXT.Text)

        ' SSD sees an object of height h: ((2H)^0.5 + (2h)^0.5)^2; ISD and OSD see one as high as the eye: 8H.
        Dim k As Double = If(Me.SSD_BUTTON_SC.Checked, (Math.Sqrt(2 * eye) + Math.Sqrt(2 * CDbl(Me.h_SC_TEXT.Text))) ^ 2, 8 * eye)
        ' L = N*S^2/k when the curve is longer than S, else L = 2S - k/N.
        Dim length As Double = n * s ^ 2 / k
        ' The two forms meet at L = S: N·S²/k = S means N·S = k, and then 2S − k/N = S as well.
        ' Example for SSD with H = 1.2 and h = 0.15: k = 4.397. N = 0.05 and S = 120 give
        ' 720/4.397 = 163.75, which exceeds S and is kept. N = 0.02 gives 65.50, so 240 − 219.85 =
        ' 20.15 is shown instead.
        If length <= s Then length = 2 * s - k / n
        Me.LENGTH_SC_ANS_TEXT.Text = length.ToString("0.00")
    End Sub

    ''' <summary>
    ''' All four inputs are validated whichever criterion is chosen, though each branch reads only
    ''' some of them. Comfort example: N = 0.05, v = 20 m/s and c = 0.6 give √(400/0.6) = 25.82, so
    ''' L = 51.64 m.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Not ValuesValid(Me.LENGTH_VC_ANS_TEXT, Me.DA_VC_TEXT, Me.SD_VC_TEXT, Me.DESIGN_VEL_VC_TEXT, Me.C_VC_TEXT) Then Exit Sub
        Dim n As Double = CDbl(Me.DA_VC_TEXT.Text)
        Dim length As Double

        If Me.COMF_COND_BUTTON_VC.Checked Then
            ' Comfort: two equal transitions of Ls = (N*v^3/c)^0.5.
            length = 2 * Math.Sqrt(n * CDbl(Me.DESIGN_VEL_VC_TEXT.Text) ^ 3 / CDbl(Me.C_VC_TEXT.Text))
        Else
            ' Headlight sight distance, with k = 1.5 + 0.035*S: L = N*S^2/k when longer than S, else 2S - k/N.
            Dim s As Double = CDbl(Me.SD_VC_TEXT.Text)
            ' k = 1.5 + 0.035S is about 2(0.75 + S·tan 1°), from the 0.75 m headlight height and
            ' the one-degree beam in the help text. Example: S = 120 gives k = 5.7. N = 0.05 gives
            ' 720/5.7 = 126.32, which exceeds S and is kept. N = 0.04 gives 101.05, so 240 − 142.5
            ' = 97.50 is shown instead.
            Dim k As Double = 1.5 + 0.035 * s
            length = n * s ^ 2 / k
            If length <= s Then length = 2 * s - k / n
        End If
        Me.LENGTH_VC_ANS_TEXT.Text = length.ToString("0.00")
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws. The
        ' component container is released only when disposing is True, not when it is False.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

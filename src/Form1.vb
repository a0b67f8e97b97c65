''' <summary>
''' Runs a three-card reading on a Windows Forms form. Each click of Button1 draws three different
''' random numbers from 1 to 22, one each for past, present and future. Each number picks one of 22
''' image resources and one fixed passage of text for its slot. The Passé, Présent and Futur
''' pictures are filled with TextBox1, TextBox2 and TextBox3 in that order. The button's caption is
''' the only state kept between clicks: the first click replaces it, and any later click sees the
''' new caption and closes the form.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every call makes a new draw, so the three slots change together and are never carried over
    ''' from an earlier click. The caption test comes after the draw, so a closing click still draws
    ''' a full set of numbers before it reaches Me.Close.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' All three are local Integers that start at 0 on each call. Because the values match, the
        ' loop test below is false on entry and at least one draw always happens.
        Dim nbr1, nbr2, nbr3 As Integer
        ' Randomize seeds Rnd from the system timer, so each launch gives a different sequence.
        ' Without it, Rnd would repeat the same readings in the same order every time the program
        ' starts.
        Randomize()
        ' Do Until tests before each pass, and the loop repeats until all three numbers are
        ' pairwise different. This guarantees three different cards in one reading. A full set of
        ' three numbers is redrawn whenever any two collide. The chance that a set is
        ' all-different is 22·21·20 / 22³ = 9240 / 10648, about 0.87, so more than one pass is
        ' uncommon and the loop ends quickly.
        Do Until nbr1 <> nbr2 And nbr1 <> nbr3 And nbr2 <> nbr3
            ' Rnd returns a Single in [0, 1), so 22 * Rnd() lies in [0, 22) and adding 1 gives [1,
            ' 23). Int truncates to a whole number from 1 to 22 inclusive. For example, Rnd = 0.5
            ' gives 11 + 1 = 12, and Rnd = 0.999 gives 21.978 + 1 = 22.978, which truncates to 22.
            nbr1 = Int(22 * Rnd() + 1)
            ' Drawn the same way and independently of nbr1, so it may collide with it. The loop
            ' test catches any collision.
            nbr2 = Int(22 * Rnd() + 1)
            ' The third draw uses the same 1–22 range. Changing 22 here or above without adding
            ' matching branches in the If chains would leave some values with no image or text.
            nbr3 = Int(22 * Rnd() + 1)
        Loop
        ' The caption is compared as exact text. The first click never matches because the caption
        ' only changes at the end of this handler. Editing either copy of this string, here or at
        ' the bottom, would stop the form from closing.
        If Button1.Text = "Come back another day for another reading" Then
            ' Close does not exit the handler. The image and text assignments below still run on
            ' this call.
            Me.Close()
        End If
        ' This chain fills the past slot. Number n always loads resource _(n-1), so a value in
        ' 1..22 uses resources _0 through _21. For example, nbr1 = 12 shows _11 together with the
        ' passage about consequences of a past decision.
        If nbr1 = 1 Then
            ' The resource numbering starts at zero while the draw starts at one. That one-step
            ' offset must be kept in all three chains so the same number gives the same image in
            ' every slot.
            Passé.Image = My.Resources._0
            TextBox1.Text = "You dared to step out of your routine and take an unfamiliar path. Even though you did not know exactly where it would lead, the experience taught you to trust your instincts."
        ElseIf nbr1 = 2 Then
            Passé.Image = My.Resources._1
            TextBox1.Text = "You used your ideas, talents, and available resources to move a situation forward. This experience showed you that you can take practical steps toward your goals."
        ElseIf nbr1 = 3 Then
            Passé.Image = My.Resources._2
            TextBox1.Text = "In the past, you may have sensed that there was more to a situation than first appeared. By taking time to observe and trust your intuition, you were able to understand it more clearly."
        ElseIf nbr1 = 4 Then
            Passé.Image = My.Resources._3
            TextBox1.Text = "A period of growth, creativity, or closeness shaped your journey. You may have devoted a lot of energy to a project or a person, helping it grow and develop."
        ElseIf nbr1 = 5 Then
            Passé.Image = My.Resources._4
            TextBox1.Text = "You worked to build a solid foundation, even when it required patience and discipline. The decisions you made during that time helped bring more structure into your life."
        ElseIf nbr1 = 6 Then
            Passé.Image = My.Resources._5
            TextBox1.Text = "Advice, traditions, or lessons from someone you trust may have influenced your choices. That experience helped you understand which values matter most to you."
        ElseIf nbr1 = 7 Then
            Passé.Image = My.Resources._6
            TextBox1.Text = "An important relationship or decision played a part in your journey. The choice you made may have brought you closer to what truly reflects your values and needs."
        ElseIf nbr1 = 8 Then
            Passé.Image = My.Resources._7
            TextBox1.Text = "Your determination helped you overcome an obstacle or keep going through a difficult time. You learned that staying focused on a goal can help you take control of a situation."
        ElseIf nbr1 = 9 Then
            Passé.Image = My.Resources._8
            TextBox1.Text = "You showed courage and self-control in a situation that required patience. Instead of reacting hastily, you found the strength to remain calm and keep going."
        ElseIf nbr1 = 10 Then
            Passé.Image = My.Resources._9
            TextBox1.Text = "A period of distance or solitude gave you time to think about your needs and priorities. Getting to know yourself better helped you see your path more clearly."
        ElseIf nbr1 = 11 Then
            Passé.Image = My.Resources._10
            ' nbr1 = 11 maps to _10 here. The present and future chains use the same pairing, so a
            ' given image always comes with passages on the same theme across the three slots.
            TextBox1.Text = "An unexpected change altered the course of a situation. Even if you did not choose every part of it, that period taught you to adapt and notice new opportunities."
        ElseIf nbr1 = 12 Then
            Passé.Image = My.Resources._11
            TextBox1.Text = "A past decision or situation brought consequences that you may understand more clearly now. It taught you the importance of acting honestly and looking carefully at the facts."
        ElseIf nbr1 = 13 Then
            Passé.Image = My.Resources._12
            TextBox1.Text = "A delay or period of waiting may have forced you to pause your plans. That time helped you see things from a different angle and understand what needed to change."
        ElseIf nbr1 = 14 Then
            Passé.Image = My.Resources._13
            TextBox1.Text = "An important chapter came to an end, leaving behind habits or expectations that no longer suited you. That ending may have been difficult, but it also made room for change."
        ElseIf nbr1 = 15 Then
            Passé.Image = My.Resources._14
            TextBox1.Text = "After a restless period, you began to regain your balance. You learned to move with more patience and bring together things that once seemed difficult to reconcile."
        ElseIf nbr1 = 16 Then
            Passé.Image = My.Resources._15
            TextBox1.Text = "A fear, habit, or attachment may have limited your freedom to choose. Recognizing its influence is already a first step toward greater independence."
        ElseIf nbr1 = 17 Then
            Passé.Image = My.Resources._16
            TextBox1.Text = "A sudden change disrupted your plans or assumptions. Although it may have felt unsettling, it showed you which foundations needed to be reconsidered."
        ElseIf nbr1 = 18 Then
            Passé.Image = My.Resources._17
            TextBox1.Text = "Hope helped you find your footing again after an uncertain period. Even when things moved slowly, you were able to see a more encouraging direction."
        ElseIf nbr1 = 19 Then
            Passé.Image = My.Resources._18
            TextBox1.Text = "Doubts or incomplete information may have made a situation hard to understand. With time, you may be starting to tell the difference between your fears and what was actually happening."
        ElseIf nbr1 = 20 Then
            Passé.Image = My.Resources._19
            TextBox1.Text = "A success or happy moment brought you confidence and satisfaction. That memory can still remind you what you are capable of when you move forward with enthusiasm."
        ElseIf nbr1 = 21 Then
            Passé.Image = My.Resources._20
            TextBox1.Text = "A realization led you to reconsider a decision or part of your past. This reflection helped you understand what you wanted to keep and what you were ready to leave behind."
        ElseIf nbr1 = 22 Then
            ' The last case needs no Else. The draw above can only produce 1 to 22, so every call
            ' runs exactly one branch of this chain and fills the past slot.
            Passé.Image = My.Resources._21
            TextBox1.Text = "You completed an important stage, and your efforts helped you reach a new level. This achievement marks the end of a cycle and shows how far you have come."

        End If
        ' This chain fills the present slot with the same number-to-resource mapping as the past
        ' chain, but with present-tense passages. Because nbr2 differs from nbr1, the Présent
        ' image never repeats the Passé image in one reading.
        If nbr2 = 1 Then
            ' For example, if nbr1 = 1 and nbr2 = 2, Passé shows _0 and Présent shows _1. Two
            ' slots can never share a resource within a single click.
            Présent.Image = My.Resources._0
            TextBox2.Text = "A new adventure may be opening up for you. Stay open to new possibilities, while taking time to think before making a big leap."
        ElseIf nbr2 = 2 Then
            Présent.Image = My.Resources._1
            TextBox2.Text = "You already have many of the tools you need to succeed. Trust your abilities, organize your ideas, and choose a clear first step to bring your plans to life."
        ElseIf nbr2 = 3 Then
            Présent.Image = My.Resources._2
            TextBox2.Text = "Not all the answers may be clear yet. Give yourself a quiet moment, pay attention to the details, and listen to your feelings before making a decision."
        ElseIf nbr2 = 4 Then
            Présent.Image = My.Resources._3
            TextBox2.Text = "Something in your life has the potential to flourish. Nurture your projects and relationships, but remember to make time for yourself and enjoy what you already have."
        ElseIf nbr2 = 5 Then
            Présent.Image = My.Resources._4
            TextBox2.Text = "To move forward, it may help to organize your priorities and set clear boundaries. A structured approach can help you stay focused and make steady progress."
        ElseIf nbr2 = 6 Then
            Présent.Image = My.Resources._5
            TextBox2.Text = "You may find helpful guidance by speaking with someone experienced or learning a new approach. As you consider that advice, remember to stay true to your own values."
        ElseIf nbr2 = 7 Then
            Présent.Image = My.Resources._6
            TextBox2.Text = "An important decision calls for honesty with yourself and with others. Take time to understand what you truly want before committing to a path."
        ElseIf nbr2 = 8 Then
            Présent.Image = My.Resources._7
            TextBox2.Text = "You are moving toward a goal, but you will need to stay focused and manage distractions. With discipline and a clear direction, you can make meaningful progress."
        ElseIf nbr2 = 9 Then
            Présent.Image = My.Resources._8
            TextBox2.Text = "Gentleness, patience, and self-confidence will serve you better than rushing. You have the ability to face this situation calmly, even if it feels difficult."
        ElseIf nbr2 = 10 Then
            Présent.Image = My.Resources._9
            TextBox2.Text = "You may benefit from slowing down and taking some distance before choosing your next step. A little reflection could help you recognize what truly matters to you."
        ElseIf nbr2 = 11 Then
            Présent.Image = My.Resources._10
            TextBox2.Text = "Circumstances may be changing around you. Stay flexible and attentive; a new door may open, though you may need to adjust your plans to walk through it."
        ElseIf nbr2 = 12 Then
            Présent.Image = My.Resources._11
            TextBox2.Text = "A situation calls for a fair and balanced point of view. Consider the facts, everyone’s responsibilities, and the possible consequences before making a decision."
        ElseIf nbr2 = 13 Then
            Présent.Image = My.Resources._12
            TextBox2.Text = "If you feel stuck, try approaching the situation from a different angle. A thoughtful pause may help you notice a solution you had not seen before."
        ElseIf nbr2 = 14 Then
            Présent.Image = My.Resources._13
            TextBox2.Text = "You may be going through a period of transition. By letting go of what no longer belongs, you can give your energy to what is beginning to grow."
        ElseIf nbr2 = 15 Then
            Présent.Image = My.Resources._14
            TextBox2.Text = "Look for a healthy balance between your needs and those of others. By acting patiently instead of rushing, you can improve the situation one step at a time."
        ElseIf nbr2 = 16 Then
            Présent.Image = My.Resources._15
            TextBox2.Text = "Ask yourself what is holding you back or leading you to act against your own needs. Looking at the situation honestly can help you gradually take control of your choices."
        ElseIf nbr2 = 17 Then
            Présent.Image = My.Resources._16
            TextBox2.Text = "A situation may require you to acknowledge what is no longer working. Facing the facts and accepting needed changes can help you rebuild on stronger foundations."
        ElseIf nbr2 = 18 Then
            Présent.Image = My.Resources._17
            TextBox2.Text = "This is a time to trust your potential and reconnect with what inspires you. Keep moving steadily; each small step can help you regain your momentum."
        ElseIf nbr2 = 19 Then
            Présent.Image = My.Resources._18
            TextBox2.Text = "Things may not be as clear as they seem. Avoid jumping to conclusions, and try to get the information you need before taking action."
        ElseIf nbr2 = 20 Then
            Présent.Image = My.Resources._19
            TextBox2.Text = "You may be entering a time of clarity, energy, and connection. Share your successes with the people who matter to you, and allow yourself to enjoy the present moment."
        ElseIf nbr2 = 21 Then
            Présent.Image = My.Resources._20
            TextBox2.Text = "You are at a point where it is important to reflect on your journey. Listen to what is calling you to change, and choose a direction that better reflects who you are now."
        ElseIf nbr2 = 22 Then
            ' nbr2 = 22 loads _21, the highest resource index. It is the present-tense counterpart
            ' of the final past and future cases.
            Présent.Image = My.Resources._21
            TextBox2.Text = "You are reaching the end of an important stage, and your efforts are coming together. Take time to recognize how far you have come before you turn to what comes next."


        End If
        ' This chain fills the future slot, again using resource _(n-1). Since nbr3 differs from
        ' both nbr1 and nbr2, the three pictures are three different resources. Each text box
        ' receives one passage per click and is overwritten on the next draw.
        If nbr3 = 1 Then
            ' nbr3 = 1 uses _0, the same image the other slots use for 1. Only the wording
            ' changes, here written in the future tense.
            Futur.Image = My.Resources._0
            TextBox3.Text = "A fresh start awaits you, giving you the chance to explore a different direction. You do not need to plan everything in advance; stay curious and learn as you go."
        ElseIf nbr3 = 2 Then
            Futur.Image = My.Resources._1
            TextBox3.Text = "An opportunity will soon give you the chance to show what you can do. Your creativity and determination could turn a promising idea into a real result."
        ElseIf nbr3 = 3 Then
            Futur.Image = My.Resources._2
            TextBox3.Text = "An important truth or piece of information may soon come to light. Be patient; what you need to know will become clearer at the right time."
        ElseIf nbr3 = 4 Then
            Futur.Image = My.Resources._3
            TextBox3.Text = "A more abundant and creative period may lie ahead. A project, relationship, or new idea could grow in importance if you give it the care and attention it needs."
        ElseIf nbr3 = 5 Then
            Futur.Image = My.Resources._4
            TextBox3.Text = "Your efforts could bring greater stability to a situation. By staying consistent and taking responsibility, you can build something lasting."
        ElseIf nbr3 = 6 Then
            Futur.Image = My.Resources._5
            TextBox3.Text = "A lesson, commitment, or tradition may become important in your life. This experience could give you a stronger sense of direction and help you move forward with confidence."
        ElseIf nbr3 = 7 Then
            Futur.Image = My.Resources._6
            TextBox3.Text = "A relationship, collaboration, or agreement may grow stronger. Honest communication and choices made together will help that connection develop."
        ElseIf nbr3 = 8 Then
            Futur.Image = My.Resources._7
            TextBox3.Text = "Your efforts could lead to a victory or a major step forward. Keep moving with confidence, while remaining ready to adjust your course if circumstances change."
        ElseIf nbr3 = 9 Then
            Futur.Image = My.Resources._8
            TextBox3.Text = "You will discover the courage you need to overcome a challenge. By moving forward with patience and compassion, you can achieve a stronger result than force alone could bring."
        ElseIf nbr3 = 10 Then
            Futur.Image = My.Resources._9
            TextBox3.Text = "A period of reflection will bring an answer that may not appear if you rush. By taking time to listen to your own thoughts, you can move forward with greater wisdom."
        ElseIf nbr3 = 11 Then
            Futur.Image = My.Resources._10
            TextBox3.Text = "A favorable turning point may appear after a period of change. Make the most of new opportunities, and remember that each stage can bring a fresh perspective."
        ElseIf nbr3 = 12 Then
            Futur.Image = My.Resources._11
            TextBox3.Text = "A situation may reach a fairer resolution. By being honest and taking responsibility for your choices, you will be better prepared to accept the outcome."
        ElseIf nbr3 = 13 Then
            Futur.Image = My.Resources._12
            TextBox3.Text = "A compromise or a change in perspective may be needed before you continue. This temporary step could help you move forward more freely afterward."
        ElseIf nbr3 = 14 Then
            Futur.Image = My.Resources._13
            TextBox3.Text = "An important transformation will lead you into a new chapter. Even if change takes time, it could help you build a life that better reflects your needs."
        ElseIf nbr3 = 15 Then
            Futur.Image = My.Resources._14
            TextBox3.Text = "Harmony may gradually return to your life. A calm and measured approach could help bring together people or ideas that once seemed far apart."
        ElseIf nbr3 = 16 Then
            Futur.Image = My.Resources._15
            TextBox3.Text = "You may soon begin to move away from a habit or situation that weighs on you. Change will take determination, but every small step will strengthen your sense of freedom."
        ElseIf nbr3 = 17 Then
            Futur.Image = My.Resources._16
            TextBox3.Text = "An important change may lead you to rethink your plans. It can also create the chance to build something more stable and true to who you are."
        ElseIf nbr3 = 18 Then
            Futur.Image = My.Resources._17
            TextBox3.Text = "A brighter period may be ahead. A dream or project you have held onto could come back to life and give you renewed hope."
        ElseIf nbr3 = 19 Then
            Futur.Image = My.Resources._18
            TextBox3.Text = "Uncertainty should gradually begin to lift. By checking the facts and listening to your intuition, you will see more clearly which direction to take."
        ElseIf nbr3 = 20 Then
            Futur.Image = My.Resources._19
            TextBox3.Text = "Good news or a success may soon brighten your path. The effort you have put in could finally be recognized and bring you well-earned happiness."
        ElseIf nbr3 = 21 Then
            Futur.Image = My.Resources._20
            TextBox3.Text = "A new opportunity may give you the chance to begin again with a better understanding of yourself. By learning from the past, you can enter this next chapter with greater confidence."
        ElseIf nbr3 = 22 Then
            ' As in the other chains, 22 is the top of the draw range, so there is no fall-through
            ' case to handle.
            Futur.Image = My.Resources._21
            TextBox3.Text = "You will complete an important cycle and see your efforts come together. This achievement will open the way to a new stage that you can begin with a sense of fulfillment."

        End If
        ' A new Font is built from the current name and style with only the size set to 16, so the
        ' button keeps its typeface but the longer caption is drawn larger. The same font is
        ' rebuilt on every click; nothing else depends on it.
        Button1.Font = New Font(Button1.Font.Name, 16, Button1.Font.Style)
        ' Setting this caption is what turns the next click into a close. It must match the string
        ' tested at the top of the handler character for character. Until the form closes, the
        ' three readings stay visible.
        Button1.Text = "Come back another day for another reading"
    End Sub

End Class

''' <summary>
''' Information window for the chosen dive. The heading and advice text are set in translate when
''' the form loads; the designer values are only defaults.
''' </summary>
Public Class INFOFORM

    ''' <summary>
    ''' Public by default, so it can be called again to refresh both labels after SPR, INFOEWO or
    ''' the Combo4 selection change.
    ''' </summary>
    Sub translate()
        ' The designer text "Kein Tauchgang ausgewählt!" is always replaced here, even when Combo4
        ' has no selection; the heading then shows Combo4's text as it is (blank after Trim).
        ' My.Forms.Equipment is the default instance, created on first access if none exists, so a
        ' separately created Equipment form is not read.
        Label1.Text = Trim(My.Forms.Equipment.Combo4.Text)
        ' SPR picks the language: 0 German, 1 English, 2 French, 3 Spanish. Any other value
        ' matches no Case, so Label2 keeps whatever text it had; the designer sets none.
        Select Case SPR
            ' Reached only when SPR is 0; with SPR 0 and INFOEWO 4, for example, control enters
            ' this block, then its Case 4, and none of the English, French or Spanish blocks is
            ' evaluated.
            Case 0
                ' INFOEWO picks the dive site by the same index in every language block: 0
                ' buoyancy practice, 1 marine life, 2 mixed, 3 deep dive to 40 m, 4 cave, 5
                ' litter. A value outside 0 to 5 matches no Case and Label2 keeps its previous
                ' text. Adding or reordering a site needs the same Case in all four blocks.
                Select Case INFOEWO
                    ' Entered only for SPR 0 and INFOEWO 0. The single assignment below replaces
                    ' the whole of Label2's text at once, so nothing from a previously shown site
                    ' or language is left behind.
                    Case 0
                        ' Label2 is AutoSize, so lines break only at the vbCrLf in these strings.
                        ' The form has a fixed border at 801 x 485, so longer or extra lines
                        ' should be checked against that area. The figures 7 m per minute, 50 bar
                        ' and 70 bar are written out in each language and must be changed in all
                        ' four.
                        Label2.Text = "Dieses Tauchgebiet ist für Beginner sehr interessant." & vbCrLf & vbCrLf & _
                                    "Hier können die Funktionen der Tarierweste (Weste füllen, schweben, Weste leeren)" & vbCrLf & _
                                    "ausprobiert sowie die Austauchgeschwindigkeit max. 7 m pro Minute getestet werden." & vbCrLf & _
                                    "(Lieber einmal mehr den Schwebezustand erreichen)." & vbCrLf & vbCrLf & _
                                    "In der Realität ist das Beherrschen der Tarierweste eine absolute Voraussetzung" & vbCrLf & _
                                    "für einen sicheren Tauchgang." & vbCrLf & vbCrLf & _
                                    "Während des gesamten Tauchgang sollte auf jeden Fall der Luftverbrauch" & vbCrLf & _
                                    "und die Restluft (50 bar Mindestreserve / Höhlentauchen 70 bar) beachtet werden." & vbCrLf & vbCrLf & _
                                    "TAUCHE NIE ALLEIN!"
                    ' German marine-life text, chosen for SPR 0 with INFOEWO 1; it has no separate
                    ' figures to keep in step, only the shared closing line that ends every text
                    ' in this method.
                    Case 1
                        ' Traced through the concatenation: 10 vbCrLf give 11 displayed lines, 8
                        ' of text and 3 blank, the blanks coming from the three places where
                        ' vbCrLf is doubled.
                        Label2.Text = "In diesem Tauchgebiet bewegen sich Meeresbewohner (z.B. Fische," & vbCrLf & _
                                    "Quallen, Schlangen) denen man lieber ausweichen sollte." & vbCrLf & vbCrLf & _
                                    "Während des Tauchgangs sollte von den Meeresbewohnern ständig ein" & vbCrLf & _
                                    "Sicherheitsabstand eingehalten werden. Meeresbewohner" & vbCrLf & _
                                    "können Vergiftungen, Vernesselungen und Bisse verursachen." & vbCrLf & _
                                    "Diese Meeresbewohner verteidigen mit den Angriffen nur Ihren Lebensraum." & vbCrLf & vbCrLf & _
                                    "Einfach etwas Abstand halten und bitte nicht berühren." & vbCrLf & vbCrLf & _
                                    "TAUCHE NIE ALLEIN!"
                    ' Because Label2 is AutoSize, its height follows the chosen text: this Case
                    ' yields 8 lines (5 text, 3 blank), while the German Case 4 yields 16, so the
                    ' label changes height noticeably with the site.
                    Case 2
                        ' Karibik1 and Karibik2 are written into this text, not taken from the
                        ' dive list. Renaming those sites means editing this Case in all four
                        ' languages (Caribbean, Caraïbes, Caribe).
                        Label2.Text = "In diesem Tauchgebiet kann alles passieren!" & vbCrLf & vbCrLf & _
                                    "Auf jeden Fall sollten wir hier beim Tauchen alles berücksichtigen" & vbCrLf & _
                                    "was wir in Karibik1 und Karibik2 gelernt haben." & vbCrLf & vbCrLf & _
                                    "Viel Spass - in den nächsten Tauchgängen wird es Ernst!" & vbCrLf & vbCrLf & _
                                    "TAUCHE NIE ALLEIN!"
                    ' Entered for SPR 0 with INFOEWO 3. Like every text in this method, it ends on
                    ' the closing line with no vbCrLf after it, so the label ends without a
                    ' trailing blank line.
                    Case 3
                        ' The figures 40 m and 7 mm are written out in every language copy of this
                        ' Case and must stay the same in all four.
                        Label2.Text = "In diesem Tauchgebiet tauchen wir max. 40 m tief!" & vbCrLf & vbCrLf & _
                                    "Die Besonderheit ist hier die Kälte, der Druck und der erhöhte Luftverbrauch" & vbCrLf & _
                                    "in dieser Tiefe. Es empfiehlt sich einen warmen Kälteschutz (7mm) auszuwählen" & vbCrLf & _
                                    "und schon einige Tauchgänge durchgeführt zu haben. Auf jeden Fall sollte" & vbCrLf & _
                                    "der Tauchpartner ebenfalls über auf Erfahrungen mehrerer Tauchgänge" & vbCrLf & _
                                    "verfügen (kein Anfänger)." & vbCrLf & vbCrLf & _
                                    "Sollte während des Tauchganges Unwohlsein oder Panik entstehen:" & vbCrLf & _
                                    "Sofort Tauchgang beenden." & vbCrLf & vbCrLf & _
                                    "TAUCHE NIE ALLEIN!"
                    ' German cave text for INFOEWO 4, the longest German text by line count, so it
                    ' is the one most likely to reach the bottom of the fixed-size form when lines
                    ' are added.
                    Case 4
                        ' Counted through the pieces: 15 vbCrLf give 16 lines, 13 of text and 3
                        ' blank; only three pieces end in a doubled vbCrLf, so most sentences run
                        ' on without a gap.
                        Label2.Text = "Der Höhlentauchgang stellt besondere Anforderungen an die Taucher!." & vbCrLf & _
                                    "In der Regel ist für diesen Tauchgang eine besondere Ausbildung erforderlich." & vbCrLf & vbCrLf & _
                                    "Taucher, die diesen Tauchgang durchführen sollten psychisch keine Erkrankungen" & vbCrLf & _
                                    "wie z.B. Raumangst, Angst vor Dunkelheit usw. haben!" & vbCrLf & vbCrLf & _
                                    "Die Besonderheit des Höhlentauchens ist die Tatsache, dass in der Höhle keine" & vbCrLf & _
                                    "Möglichkeit besteht direkt an die Oberfläche aufzutauchen." & vbCrLf & _
                                    "Bei einer Luftblase in der Höhle darf auf keinen Fall den Atemregler aus dem" & vbCrLf & _
                                    "Mund genommen werden. Der Grund: in der Höhle unter Wasser steht die Luft" & vbCrLf & _
                                    "seit tausend Jahren. Der Tiefenmesser muss immer unter Wasser bleiben," & vbCrLf & _
                                    "damit die Tiefe und die Dauer weiter registriert wird." & vbCrLf & _
                                    "Sollte während des Tauchganges Unwohlsein oder Panik entstehen:" & vbCrLf & _
                                    "Sofort Tauchgang beenden." & vbCrLf & vbCrLf & _
                                    "TAUCHE NIE ALLEIN!"
                    ' Last Case in the German block; an INFOEWO of 6 or higher falls past it to
                    ' End Select and leaves Label2 unchanged.
                    Case 5
                        ' Ten text pieces, five of them ending in a doubled vbCrLf, give 14 vbCrLf
                        ' in all: 15 displayed lines, 10 of text and 5 blank.
                        Label2.Text = "Der Mülltauchgang ist für jeden Taucher ein MUSS während des Tauchens!." & vbCrLf & _
                                      "Die Verschmutzung der Meere und Seen durch Müllentsorgung nimmt ständig zu." & vbCrLf & vbCrLf & _
                                      "Während des Tauchens sollte der Taucher Meeresbewohner, die sich in" & vbCrLf & _
                                      "Netzen oder an Plastikmüll verfangen haben von diesem Müll befreien!" & vbCrLf & vbCrLf & _
                                      "Die Besonderheit beim Tauchen in der Ostsee / Nordsee ist das Auffinden von" & vbCrLf & _
                                      "besonderem Müll - Munition aller Art -!!" & vbCrLf & vbCrLf & _
                                      "Auf keinen Fall anfassen oder ausführlich begutachten!!! EXPLOSIONSGEFAHR!!" & vbCrLf & vbCrLf & _
                                      "Sollte während des Tauchganges Unwohlsein oder Panik entstehen:" & vbCrLf & _
                                      "Sofort Tauchgang beenden." & vbCrLf & vbCrLf & _
                                      "TAUCHE NIE ALLEIN!"
                End Select
            ' English texts, in the same Case order 0 to 5 as the German block.
            Case 1
                ' The same INFOEWO test is repeated here for SPR 1, so only this copy runs in
                ' English; with SPR 1 and INFOEWO 6, nothing matches and Label2 keeps the text it
                ' already had.
                Select Case INFOEWO
                    ' English counterpart of the German Case 0, chosen for SPR 1 with INFOEWO 0;
                    ' the 50 bar, 70 bar and 7 m per minute figures appear again in this copy.
                    Case 0
                        ' It splits into 13 lines, 9 of text and 4 blank, exactly as the German
                        ' copy does, so the label's height is the same; its widest line, the
                        ' remaining-air sentence, is longer than any German line, so the width
                        ' grows instead.
                        Label2.Text = "This diving area is very interesting for beginners." & vbCrLf & vbCrLf & _
                                    "Here you can test the functions of the buoyancy compensator (fill vest, float, empty vest)" & vbCrLf & _
                                    "and the max. immersion speed of 7 m per minute can be tested." & vbCrLf & _
                                    "(It is better to reach the hovering state once more)." & vbCrLf & vbCrLf & _
                                    "In reality, mastering the buoyancy compensator is an absolute prerequisite" & vbCrLf & _
                                    "for a safe dive." & vbCrLf & vbCrLf & _
                                    "During the entire dive, the air consumption" & vbCrLf & _
                                    "and the remaining air (50 bar minimum reserve / cave diving 70 bar) should be taken into account." & vbCrLf & vbCrLf & _
                                    "NEVER DIVE ALONE!"
                    ' English marine-life text for SPR 1 with INFOEWO 1; its Case value must stay
                    ' 1 so that the same site maps to the same advice in every language.
                    Case 1
                        ' 10 vbCrLf give 11 lines, 8 of text and 3 blank, the same split as the
                        ' German copy, so switching SPR between 0 and 1 for this site leaves the
                        ' label's height unchanged.
                        Label2.Text = "There are sea creatures in this diving area (e.g. fish," & vbCrLf & _
                                    "Jellyfish, snakes) that you should avoid." & vbCrLf & vbCrLf & _
                                    "During the dive, a safe distance should be maintained from sea creatures at all times." & vbCrLf & _
                                    "A safe distance should be maintained from marine life. Sea creatures" & vbCrLf & _
                                    "can cause poisoning, stinging and bites." & vbCrLf & _
                                    "These sea creatures are only defending their habitat with their attacks." & vbCrLf & vbCrLf & _
                                    "Just keep your distance and please don't touch them." & vbCrLf & vbCrLf & _
                                    "NEVER DIVE ALONE!"
                    ' Entered for SPR 1 with INFOEWO 2; the site names in this text are the
                    ' English forms of those in the German copy and have to be kept in step with
                    ' it by hand.
                    Case 2
                        ' Five text pieces, three of them ending in a doubled vbCrLf, give 7
                        ' vbCrLf and therefore 8 lines, matching the German text line for line.
                        Label2.Text = "Anything can happen in this diving area!" & vbCrLf & vbCrLf & _
                                    "In any case, we should take everything into account when diving here" & vbCrLf & _
                                    "what we learnt in Caribbean1 and Caribbean2." & vbCrLf & vbCrLf & _
                                    "Have fun - the next dives will be serious!" & vbCrLf & vbCrLf & _
                                    "NEVER DIVE ALONE!"
                    ' English deep-dive text for SPR 1 with INFOEWO 3; the 40 m depth and the 7mm
                    ' suit appear in this copy too.
                    Case 3
                        ' Nine pieces with 11 vbCrLf give 12 displayed lines, 9 of text and 3
                        ' blank, the same count as the German copy of this Case.
                        Label2.Text = "In this diving area we dive max. 40 m deep!" & vbCrLf & vbCrLf & _
                                    "The special feature here is the cold, the pressure and the increased air consumption" & vbCrLf & _
                                    "at this depth. It is advisable to select warm cold protection (7mm)" & vbCrLf & _
                                    "and to have already carried out several dives. In any case" & vbCrLf & _
                                    "the diving partner should also have experience of several dives" & vbCrLf & _
                                    "have (not a beginner)." & vbCrLf & vbCrLf & _
                                    "If you feel unwell or panic during the dive:" & vbCrLf & _
                                    "End the dive immediately." & vbCrLf & vbCrLf & _
                                    "NEVER DIVE ALONE!"
                    ' English cave text for SPR 1 with INFOEWO 4; like the German copy, it is the
                    ' tallest English text.
                    Case 4
                        ' 15 vbCrLf give 16 lines, 13 of text and 3 blank, matching the German
                        ' split exactly, so both languages need the same vertical space on the
                        ' fixed-size form.
                        Label2.Text = "The cave dive places special demands on the divers!" & vbCrLf & _
                                    "As a rule, special training is required for this dive." & vbCrLf & vbCrLf & _
                                    "Divers carrying out this dive should not have any mental illnesses" & vbCrLf & _
                                    "such as claustrophobia, fear of the dark, etc.!" & vbCrLf & vbCrLf & _
                                    "The special feature of cave diving is the fact that there is no" & vbCrLf & _
                                    "possibility of surfacing directly to the surface." & vbCrLf & _
                                    "If there is an air bubble in the cave, the regulator must never be taken out of the" & vbCrLf & _
                                    "Mouth must not be removed. The reason: the air in the cave under water has been" & vbCrLf & _
                                    "for a thousand years. The depth gauge must always remain under water," & vbCrLf & _
                                    "so that the depth and duration continue to be recorded." & vbCrLf & _
                                    "If you feel unwell or panic during the dive:" & vbCrLf & _
                                    "End the dive immediately." & vbCrLf & vbCrLf & _
                                    "NEVER DIVE ALONE!"
                    ' Last English Case; for SPR 1 any INFOEWO outside 0 to 5 ends here without
                    ' assigning anything.
                    Case 5
                        ' 14 vbCrLf give 15 lines, 10 of text and 5 blank, the same layout as the
                        ' German rubbish-dive text.
                        Label2.Text = "The rubbish dive is a MUST for every diver during the dive!" & vbCrLf & _
                                      "The pollution of the oceans and lakes by waste disposal is constantly increasing." & vbCrLf & vbCrLf & _
                                      "While diving, divers should avoid marine life caught in" & vbCrLf & _
                                      "free marine life caught in nets or plastic rubbish from this rubbish!" & vbCrLf & vbCrLf & _
                                      "The speciality of diving in the Baltic Sea / North Sea is finding" & vbCrLf & _
                                      "special rubbish - ammunition of all kinds -!!!" & vbCrLf & vbCrLf & _
                                      "Under no circumstances touch or examine in detail!!! DANGER OF EXPLOSION!!!" & vbCrLf & vbCrLf & _
                                      "If you feel unwell or panic during the dive:" & vbCrLf & _
                                      "End the dive immediately." & vbCrLf & vbCrLf & _
                                      "NEVER DIVE ALONE!"
                End Select
            ' French texts, in the same Case order 0 to 5 as the German block.
            Case 2
                ' French block, reached only for SPR 2; it holds its own copy of the six INFOEWO
                ' cases in the same 0 to 5 order.
                Select Case INFOEWO
                    ' French counterpart of Case 0 for SPR 2 with INFOEWO 0; the 50 bar, 70 bar
                    ' and 7 m par minute figures are written into this text as well.
                    Case 0
                        ' 14 vbCrLf give 15 lines, 11 of text and 4 blank, two more than the
                        ' German and English copies, because the sentences are split over more
                        ' pieces; for this site the label is taller in French.
                        Label2.Text = "Cette zone de plongée est très intéressante pour les débutants" & vbCrLf & vbCrLf & _
                                    "Ici, les fonctions du gilet de stabilisation (remplir le gilet, flotter," & vbCrLf & _
                                    "vider le gilet) peuvent être utilisées" & vbCrLf & _
                                    "peuvent être essayés ainsi que la vitesse d'immersion max. 7 m par minute" & vbCrLf & _
                                    "(Il vaut mieux atteindre une fois de plus l'état de flottement)" & vbCrLf & vbCrLf & _
                                    "En réalité, la maîtrise du gilet de stabilisation est une condition absolue" & vbCrLf & _
                                    "pour une plongée en toute sécurité" & vbCrLf & vbCrLf & _
                                    "Pendant toute la plongée, il faut absolument mesurer la consommation d'air" & vbCrLf & _
                                    "et l'air restant (50 bars de réserve minimum / 70 bars en plongée spéléo)" & vbCrLf & _
                                    "doivent être pris en compte" & vbCrLf & vbCrLf & _
                                    "NE JAMAIS PLONGER SEUL !"
                    ' French marine-life text for SPR 2 with INFOEWO 1.
                    Case 1
                        ' 10 vbCrLf give 11 lines, 8 of text and 3 blank, the same split as the
                        ' German copy; the first piece is among the widest in this Case, so it
                        ' sets the label's width.
                        Label2.Text = "Dans cette zone de plongée, des créatures marines se déplacent (par ex. poissons," & vbCrLf & _
                                    "méduses, serpents) qu'il vaut mieux éviter" & vbCrLf & vbCrLf & _
                                    "Pendant la plongée, il faut toujours garder une distance de sécurité avec les animaux" & vbCrLf & _
                                    "marins Une distance de sécurité doit être maintenue. Les habitants de la mer" & vbCrLf & _
                                    "peuvent provoquer des empoisonnements, des envenimations et des morsures" & vbCrLf & _
                                    "En attaquant, ces créatures marines ne font que défendre votre habitat" & vbCrLf & vbCrLf & _
                                    "Il suffit de garder une certaine distance et de ne pas les toucher" & vbCrLf & vbCrLf & _
                                    "NE JAMAIS PLONGER SEUL !"
                    ' French text for SPR 2 with INFOEWO 2; the site names here are the French
                    ' forms and must follow any renaming made in the other three blocks.
                    Case 2
                        ' 7 vbCrLf give 8 lines; the closing encouragement line is the widest
                        ' piece here, so it decides how wide the AutoSize label becomes.
                        Label2.Text = "Tout peut arriver dans cette zone de plongée !" & vbCrLf & vbCrLf & _
                                    "En tout cas, nous devrions tenir compte de tout ce qui se passe ici lors de la" & vbCrLf & _
                                    "plongée ce que nous avons appris aux Caraïbes1 et aux Caraïbes2" & vbCrLf & vbCrLf & _
                                    "Amusez-vous bien - les choses sérieuses commenceront dans les prochaines plongées !" & vbCrLf & vbCrLf & _
                                    "NE JAMAIS PLONGER SEUL !"
                    ' French deep-dive text for SPR 2 with INFOEWO 3, carrying the same 40 m and
                    ' 7mm figures.
                    Case 3
                        ' 11 vbCrLf give 12 lines, 9 of text and 3 blank, as in German; the line
                        ' with the 7mm suit is the widest here, so editing it changes the label's
                        ' width most directly.
                        Label2.Text = "Dans cette zone de plongée, nous plongeons à une profondeur maximale de 40 m !" & vbCrLf & vbCrLf & _
                                    "La particularité ici est le froid, la pression et la consommation d'air accrue" & vbCrLf & _
                                    "à cette profondeur. Il est conseillé de choisir une protection chaude contre le froid (7mm)" & vbCrLf & _
                                    "et d'avoir déjà effectué quelques plongées. Dans tous les cas, il faut" & vbCrLf & _
                                    "le partenaire de plongée doit également avoir l'expérience de plusieurs plongées" & vbCrLf & _
                                    "ne pas être débutant" & vbCrLf & vbCrLf & _
                                    "Si un malaise ou une panique survient pendant la plongée :" & vbCrLf & _
                                    "Terminer immédiatement la plongée" & vbCrLf & vbCrLf & _
                                    "NE JAMAIS PLONGER SEUL !"
                    ' French cave text for SPR 2 with INFOEWO 4.
                    Case 4
                        ' 15 vbCrLf give 16 lines, 13 of text and 3 blank, the same height as the
                        ' German and English cave texts.
                        Label2.Text = "La plongée en grotte impose des exigences particulières aux plongeurs !" & vbCrLf & _
                                    "En règle générale, cette plongée nécessite une formation particulière" & vbCrLf & vbCrLf & _
                                    "Les plongeurs qui effectuent cette plongée ne devraient pas souffrir de maladies" & vbCrLf & _
                                    "psychiques comme par exemple la peur de l'espace, la peur du noir, etc." & vbCrLf & vbCrLf & _
                                    "La particularité de la plongée en grotte est le fait que dans la grotte, il n'y a pas" & vbCrLf & _
                                    "Possibilité de remonter directement à la surface" & vbCrLf & _
                                    "En cas de bulle d'air dans la grotte, il ne faut en aucun cas sortir le détendeur de la" & vbCrLf & _
                                    "La bouche doit être retirée. La raison : dans la grotte sous l'eau, l'air est" & vbCrLf & _
                                    "depuis des milliers d'années. Le profondimètre doit toujours rester sous l'eau," & vbCrLf & _
                                    "pour que la profondeur et la durée continuent d'être enregistrées" & vbCrLf & _
                                    "Si un malaise ou une panique survient pendant la plongée :" & vbCrLf & _
                                    "Terminer immédiatement la plongée" & vbCrLf & vbCrLf & _
                                    "NE JAMAIS PLONGER SEUL !"
                    ' Last French Case; for SPR 2 an INFOEWO above 5 or below 0 falls past it and
                    ' leaves Label2 unchanged.
                    Case 5
                        ' 14 vbCrLf give 15 lines, 10 of text and 5 blank, the same layout as the
                        ' German and English rubbish-dive texts.
                        Label2.Text = "La plongée poubelle est un MUST pour tous les plongeurs pendant la plongée !" & vbCrLf & _
                                      "La pollution des mers et des lacs par les déchets est en constante augmentation" & vbCrLf & vbCrLf & _
                                      "Pendant la plongée, le plongeur doit éviter les créatures marines qui se trouvent dans" & vbCrLf & _
                                      "Libérer les poissons pris dans des filets ou des déchets plastiques de ces déchets !" & vbCrLf & vbCrLf & _
                                      "La particularité de la plongée en mer Baltique / mer du Nord est la découverte de" & vbCrLf & _
                                      "des déchets particuliers - des munitions de toutes sortes - !" & vbCrLf & vbCrLf & _
                                      "Ne touchez en aucun cas ou n'examinez en détail !!! RISQUE D'EXPLOSION !!" & vbCrLf & vbCrLf & _
                                      "Si un malaise ou une panique survient pendant la plongée :" & vbCrLf & _
                                      "Terminer immédiatement la plongée" & vbCrLf & vbCrLf & _
                                      "NE JAMAIS PLONGER SEUL !"
                End Select
            ' Spanish texts, in the same Case order 0 to 5 as the German block.
            Case 3
                ' Spanish block, the last SPR value with a Case; for SPR 3 only this inner Select
                ' runs.
                Select Case INFOEWO
                    ' Spanish counterpart of Case 0 for SPR 3 with INFOEWO 0; its 50 bar, 70 bar
                    ' and 7 metros figures are kept here in their own wording.
                    Case 0
                        ' 13 vbCrLf give 14 lines, 10 of text and 4 blank, one more than the
                        ' German copy and one fewer than the French, so this site's label height
                        ' differs across all three.
                        Label2.Text = "Esta zona de buceo es muy interesante para principiantes." & vbCrLf & vbCrLf & _
                                    "Aquí se pueden probar las funciones del compensador de flotabilidad (chaleco " & vbCrLf & _
                                    "lleno, flotador, chaleco vacio) y se puede probar la velocidad máxima de inmersión de" & vbCrLf & _
                                    "7 metros por minuto  (Es mejor alcanzar el estado de flotación una vez más)." & vbCrLf & vbCrLf & _
                                    "En realidad, dominar el compensador de flotabilidad es un requisito previo" & vbCrLf & _
                                    "absoluto para una inmersión segura" & vbCrLf & vbCrLf & _
                                    "Durante toda la inmersión, el consumo de aire" & vbCrLf & _
                                    "y el aire restante (50 bar de reserva mínima / inmersión en cueva 70 bar)" & vbCrLf & _
                                    "deben observarse" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEE SOLO!"
                    ' Spanish marine-life text for SPR 3 with INFOEWO 1.
                    Case 1
                        ' 12 vbCrLf give 13 lines, 10 of text and 3 blank, two lines taller than
                        ' the 11 lines used for this site in German, English and French.
                        Label2.Text = "En esta zona de buceo hay criaturas marinas (por ejemplo, peces," & vbCrLf & _
                                    "medusas, serpientes) que deberías evitar" & vbCrLf & vbCrLf & _
                                    "Durante la inmersión, se debe mantener en todo momento una" & vbCrLf & _
                                    "distancia de seguridad con las criaturas marinas." & vbCrLf & _
                                    "Debe mantenerse una distancia de seguridad con las criaturas marinas. Las criaturas" & vbCrLf & _
                                    "marinas pueden causar envenenamiento, picaduras y mordeduras" & vbCrLf & _
                                    "Estas criaturas marinas sólo defienden su hábitat con sus ataques" & vbCrLf & vbCrLf & _
                                    "Mantén la distancia y, por favor, no las toques" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEES SOLO!"
                    ' Spanish text for SPR 3 with INFOEWO 2; the site names in it are the Spanish
                    ' forms of those in the other blocks.
                    Case 2
                        ' 7 vbCrLf give 8 lines, 5 of text and 3 blank, the same as every other
                        ' language copy of this Case.
                        Label2.Text = "¡En esta zona de buceo puede pasar cualquier cosa!" & vbCrLf & vbCrLf & _
                                    "En cualquier caso, al bucear aquí debemos tener en cuenta todo" & vbCrLf & _
                                    "lo que aprendimos en Caribe1 y Caribe2" & vbCrLf & vbCrLf & _
                                    "¡Diviértete - las próximas inmersiones serán serias!" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEES SOLO!"
                    ' Spanish deep-dive text for SPR 3 with INFOEWO 3, with the 40 m and 7 mm
                    ' figures written in.
                    Case 3
                        ' 11 vbCrLf give 12 lines, 9 of text and 3 blank, matching the other three
                        ' copies of this Case.
                        Label2.Text = "¡En esta zona de buceo buceamos a un máximo de 40 m de profundidad!" & vbCrLf & vbCrLf & _
                                    "La particularidad aquí es el frío, la presión y el mayor consumo de aire" & vbCrLf & _
                                    "a esta profundidad. Es aconsejable seleccionar una protección contra el " & vbCrLf & _
                                    "frío cálido (7 mm) y haber realizado ya varias inmersiones. En cualquier caso" & vbCrLf & _
                                    "el compañero de buceo también debe tener experiencia de varias inmersiones" & vbCrLf & _
                                    "tener (no un principiante)" & vbCrLf & vbCrLf & _
                                    "Si te encuentras mal o entras en pánico durante la inmersión:" & vbCrLf & _
                                    "Termina la inmersión inmediatamente" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEES SOLO!"
                    ' Spanish cave text for SPR 3 with INFOEWO 4.
                    Case 4
                        ' 15 vbCrLf give 16 lines, 13 of text and 3 blank, the same as the other
                        ' cave texts; each piece is passed to the label exactly as written,
                        ' including any leading space.
                        Label2.Text = "¡La inmersión en cuevas plantea exigencias especiales a los buceadores!" & vbCrLf & _
                                    "Por regla general, se requiere una formación especial para esta inmersión" & vbCrLf & vbCrLf & _
                                    "Los buceadores que realicen esta inmersión no deben padecer enfermedades" & vbCrLf & _
                                    " mentales como claustrofobia, miedo a la oscuridad, etc." & vbCrLf & vbCrLf & _
                                    "La particularidad del buceo en cuevas es que no existe" & vbCrLf & _
                                    "posibilidad de salir directamente a la superficie" & vbCrLf & _
                                    "Si hay una burbuja de aire en la cueva, nunca se debe sacar el regulador de la" & vbCrLf & _
                                    "No se debe sacar de la boca. La razón: el aire en la cueva bajo el agua ha sido" & vbCrLf & _
                                    "desde hace mil años. El medidor de profundidad debe permanecer siempre bajo" & vbCrLf & _
                                    "el agua, para que se sigan registrando la profundidad y la duración" & vbCrLf & _
                                    "Si te encuentras mal o te entra el pánico durante la inmersión:" & vbCrLf & _
                                    "Finaliza la inmersión inmediatamente" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEES SOLO!"
                    ' Final Case of the whole method; after it, both End Selects close and
                    ' translate returns with no further changes to the form.
                    Case 5
                        ' Eleven pieces with 15 vbCrLf give 16 lines, 11 of text and 5 blank, one
                        ' line more than the other three rubbish-dive texts, because the opening
                        ' sentence is split across three pieces.
                        Label2.Text = "¡La inmersión en la basura es OBLIGATORIA para todo buceador durante" & vbCrLf & _
                                    "la inmersión! La contaminación de los océanos y lagos por la eliminación" & vbCrLf & _
                                    "de residuos aumenta constantemente." & vbCrLf & vbCrLf & _
                                    "Mientras bucean, los submarinistas deben evitar la vida marina atrapada en" & vbCrLf & _
                                    "¡liberar la vida marina atrapada en redes o en basura plástica de esta basura!" & vbCrLf & vbCrLf & _
                                    "La especialidad de buceo en el Mar Báltico / Mar del Norte es encontrar" & vbCrLf & _
                                    "basura especial - municiones de todo tipo -!!!" & vbCrLf & vbCrLf & _
                                    "Bajo ninguna circunstancia tocar o examinar en detalle!!! PELIGRO DE EXPLOSIÓN!!!" & vbCrLf & vbCrLf & _
                                    "Si durante la inmersión siente malestar o pánico:" & vbCrLf & _
                                    "Finalice la inmersión inmediatamente" & vbCrLf & vbCrLf & _
                                    "¡NUNCA BUCEES SOLO!"
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The text is filled here rather than in the designer, so it reflects SPR, INFOEWO and Combo4
    ''' at the moment the form loads. Load runs once per form instance, so if the same instance is
    ''' hidden and shown again, the text is not refreshed.
    ''' </summary>
    Private Sub INFOFORM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Load fires before the form is first painted, so the first frame already shows the chosen
        ' heading and text; if SPR is 1 and INFOEWO is changed to 3 afterwards, Label2 keeps the
        ' old text until translate is called again.
        translate()
    End Sub
End Class

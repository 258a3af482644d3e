Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports System.Resources
Imports System.Reflection

Partial Public Class ConnectAPA39
    Implements IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Comments On Selection"
    ''' <summary>
    ''' Each handler follows the same two-step order. Comments.Add on the selected range creates the
    ''' comment and moves the Word selection into that comment's text. TypeText then writes into the
    ''' comment rather than the paper. If TypeText ran first, it would overwrite the student's
    ''' selected text in the document. A new step between the two calls that changes the selection
    ''' would send the text somewhere else.
    ''' </summary>
    Public Sub EditOneWord(ByVal control As IRibbonControl)
        ' The control argument is never read, so every ribbon button bound to this handler inserts
        ' the same note. Each Me.applicationObject.Selection access asks Word for the current
        ' selection instead of reusing a saved local, which is what lets the second call act
        ' wherever Add left the selection.
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' No Try block wraps these calls. If Comments.Add throws, for example when Word refuses a
        ' comment at the current place, this line is never reached, so a failed Add types nothing
        ' into the paper.
        Me.applicationObject.Selection.TypeText("This should be one word.")
    End Sub

    ''' <summary>
    ''' EditOneWord and EditTwoWords give opposite notes. The grader picks one to match the
    ''' selection; neither handler reads the selected text or counts its words.
    ''' </summary>
    Public Sub EditTwoWords(ByVal control As IRibbonControl)
        ' Comments.Add gets only the range and no text argument, so the new comment starts empty
        ' and all of its wording comes from the TypeText call that follows.
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("This should be two words.")
    End Sub

    ''' <summary>
    ''' Word-choice feedback: these handlers flag a single word that is misused, too vague or
    ''' unfamiliar to the writer.
    ''' </summary>
    Public Sub WrongWord(ByVal control As IRibbonControl)
        ' Nothing checks whether the selection is collapsed or spans text: whatever range is
        ' current, even a bare insertion point, is passed to Add as it is. The literal below also
        ' ends in a space, which is typed into the comment too.
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The apostrophe in this literal is a typographic one, and TypeText inserts it exactly as
        ' written. Changing it to a straight quote changes the comment text the student sees.
        Me.applicationObject.Selection.TypeText("Based on the context of the sentence, this isn’t the right word. ")
    End Sub

    ''' <summary>
    ''' BetterWord, unlike WrongWord, does not say the word is wrong, only that a clearer choice
    ''' exists. Both anchor and type in the same order.
    ''' </summary>
    Public Sub BetterWord(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("Choose a better word to more clearly or effectively convey this point.")
    End Sub

    Public Sub FamiliarWord(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' This note is general advice with no citation, and it names no replacement word; any
        ' suggestion has to be typed by the grader afterwards.
        Me.applicationObject.Selection.TypeText("Using words with which you are familiar will strengthen your writing and make it easier for your reader to understand.")
    End Sub

    ''' <summary>
    ''' The handler names here keep their spelling because ribbon callbacks bind by name. The
    ''' feedback text is spelled separately and does not depend on them.
    ''' </summary>
    Public Sub Posessive(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note names only the wanted form. The selected word is never read or changed, so the
        ' student makes the correction.
        Me.applicationObject.Selection.TypeText("Use the possessive noun form.")
    End Sub

    ''' <summary>
    ''' NoApostrphe is the reverse of Posessive: one asks for a possessive form, the other says the
    ''' word should not be one. Which applies depends only on the button pressed.
    ''' </summary>
    Public Sub NoApostrphe(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("An apostrophe is used to make a word possessive; this word should not have an apostrophe.")
    End Sub

    ''' <summary>
    ''' Commonly confused words: each comment contrasts the forms so the student can choose the
    ''' right one without the grader naming it.
    ''' </summary>
    Public Sub ThereTheirTheyre(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' VB string literals use doubled double-quotes for embedded double quotes. The single
        ' quotes inside this text need no escaping and appear as typed.
        Me.applicationObject.Selection.TypeText("There refers to a place or direction (there was a dog crossing the road). Their is a plural possessive pronoun. They're is the contraction for 'they are'.")
    End Sub

    ''' <summary>
    ''' Each contrast handler puts all the forms it compares into one TypeText call, so the comment
    ''' shows the whole contrast as a single run of text.
    ''' </summary>
    Public Sub WhosWhose(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("Who's is the contraction for who is. Whose is possessive that permits the reference to things as well as people.")
    End Sub

    ''' <summary>
    ''' YoureYour follows the same pattern as WhosWhose: the contraction first, then the possessive.
    ''' </summary>
    Public Sub YoureYour(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("You're is the contraction for you are. Your is the possessive form of you.")
    End Sub

    ''' <summary>
    ''' Three forms are compared here. The last is named only to say it is not a word, so the
    ''' student is not offered it as a choice.
    ''' </summary>
    Public Sub ItsItsIts(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("It's means 'it is.' Its is a possessive pronoun, like my or hers. Its' is not a word.")
    End Sub

    Public Sub AffectEffect(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note says "most of the time" and leaves exceptions unnamed, so it points the student
        ' to a rule rather than to a fixed answer.
        Me.applicationObject.Selection.TypeText("Most of the time, affect is a verb and effect is a noun. Exceptions are rare.")
    End Sub

    ''' <summary>
    ''' CanCould and CanMay both describe "can". Each literal stands alone, so changing how one
    ''' explains "can" leaves the other as it was.
    ''' </summary>
    Public Sub CanCould(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The trailing space in this literal is typed into the comment as well.
        Me.applicationObject.Selection.TypeText("Could is used to express uncertainty of ability or commitment. Can is used to express confidence of ability. ")
    End Sub

    Public Sub CanMay(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' As in CanCould, the literal ends in a space that goes into the comment.
        Me.applicationObject.Selection.TypeText("Can is used to express confidence of ability or in casual language a request for permission. May is used to express the probability of ability or event or a request for permission in formal writing. ")
    End Sub

    ''' <summary>
    ''' WhoThatWhich and WhoWhom both cover "who" but in different senses: one is about person or
    ''' thing, the other about subject or object form.
    ''' </summary>
    Public Sub WhoThatWhich(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("Who refers to a person, 'that' and 'which' refer to an animal or a thing.")
    End Sub

    Public Sub WhoWhom(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("Whom' is used when the sentence refers to a person as a him or her, 'who' is used when the sentence refers to a person as a he or she.")
    End Sub

    ''' <summary>
    ''' This gives the same guidance as EditTwoWords, but it names the correct form, so it is a
    ''' separate button.
    ''' </summary>
    Public Sub Alot(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The correct form in parentheses is part of the literal, so the comment shows it exactly
        ' as written here.
        Me.applicationObject.Selection.TypeText("This is two words, not one (a lot).")
    End Sub

    Public Sub AlreadyAllReady(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Both example sentences sit in parentheses inside the literal, and the string ends in a
        ' space that is typed too.
        Me.applicationObject.Selection.TypeText("Already refers to time (e.g., I already cleaned my room); all ready is an indication of preparation (The students are all ready for the exam). ")
    End Sub

    Public Sub AlrightAllRight(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' This note rules out one spelling outright instead of contrasting two valid words.
        Me.applicationObject.Selection.TypeText("All right means adequate or satisfactory. Alright is not a word.")
    End Sub


    Public Sub AnyoneAnyOne(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The example in parentheses is typed as part of the note, so any change to the example is
        ' made in this literal.
        Me.applicationObject.Selection.TypeText("Anyone is a singular pronoun that is typically used to ascribe an action or characteristic to all people (e.g., anyone would have opened that door). Any one is a more dramatic version of any that refers to a person or group.")
    End Sub

    Public Sub CapitalCapitol(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The sample sentence names a real capital city as a fixed example inside the string. It
        ' does not depend on anything in the paper.
        Me.applicationObject.Selection.TypeText("Capital refers to the seat of government (Raleigh is the capital of North Carolina). Capitol is used to refer to the building where legislators meet.")
    End Sub

    Public Sub ComplimentComplement(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' VB string literals have no backslash escapes, so the backslash in "something\someone" is
        ' typed into the comment as a literal character.
        Me.applicationObject.Selection.TypeText("Compliment means to praise (verb) or is a positive remark (noun). Complement means to complete or to add to in a different way (verb) or something\someone that completes or adds to in a different way (noun).")
    End Sub

    Public Sub DiscreetDiscrete(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The two definitions are given one sentence each, in the same order as the handler name.
        Me.applicationObject.Selection.TypeText("Discreet means prudent or circumspect. Discrete means separate or distinct.")
    End Sub

    Public Sub egie(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Both abbreviations are quoted in single quotes with their periods, and they are typed
        ' just as they appear here.
        Me.applicationObject.Selection.TypeText("Use 'e.g.' to clarify a preceding statement by citing an example. Use 'i.e.' to clarify a preceding statement by expanding or restating the statement more specifically.")
    End Sub

    Public Sub ElicitIllicit(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The literal ends in a space, which goes into the comment like the rest.
        Me.applicationObject.Selection.TypeText("Elicit is a verb that means to draw out or encourage a response. Illicit is an adjective that means illegal, inappropriate, or immoral. ")
    End Sub

    Public Sub IngeniousIngeneous(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note defines both words side by side and does not say which one the student used.
        Me.applicationObject.Selection.TypeText("Ingenious means clever, intelligent, creative. Ingenuous means simple, innocent, or unsuspecting.")
    End Sub

    Public Sub LoseLoose(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' As in ComplimentComplement, the backslash goes into the comment unchanged.
        Me.applicationObject.Selection.TypeText("To lose something is to misplace it (e.g., keys) or have it taken away (e.g., privileges). Loose is used to communicate something\someone is completely free.")
    End Sub

    ''' <summary>
    ''' Three-way contrasts such as this one and SiteSightCite work the same way as the two-way
    ''' ones; only the literal is longer.
    ''' </summary>
    Public Sub PeakPeekPique(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("Peak is an apex. Peek is a quick glance. Pique means to arouse interest or agitation.")
    End Sub

    Public Sub PrincipalPrinciple(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The definitions come in the reverse of the handler name's order, principle first, so the
        ' name does not set the order of the text.
        Me.applicationObject.Selection.TypeText("A principle is a rule of legal, moral, or natural origin. A principal is a person in a position of authority, such as the head of an elementary school.")
    End Sub

    Public Sub SiteSightCite(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The example in parentheses uses "capitol" with the meaning that CapitalCapitol gives to
        ' "capital". The two handlers are independent literals and are not kept in step by code.
        Me.applicationObject.Selection.TypeText("Site is a place or website. Sight is a noun that refers to the capability of seeing, a device to aid the eye, or something worth seeing (the capitol is a sight worth seeing). Cite refers to the source of information (noun) or to refer to the source of information (verb).")
    End Sub

    Public Sub TenantTenet(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("A tenant is a person or organization that occupies a property rented from a landlord. A tenet is a principle or belief, such as in a religion.")
    End Sub

    Public Sub ThenThan(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Unlike the other contrast notes, this one opens by stating that a misuse occurred, then
        ' defines both words.
        Me.applicationObject.Selection.TypeText("Improper use of then or than. Then is related to time. Than is used to make comparative statements.")
    End Sub


    ''' <summary>
    ''' Sentence-level feedback: these comments target the selected passage's clarity, length and
    ''' structure rather than a single word.
    ''' </summary>
    Public Sub Reword(ByVal control As IRibbonControl)
        ' Sentence-level notes describe a passage, so the grader should select the whole passage
        ' first: the comment is anchored to the range that is current when Add runs.
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("This passage is a bit awkward. Rewrite so that it reads better.")
    End Sub

    Public Sub Flow(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Flow and Reword both ask for a rewrite, but they name different problems. Each is a
        ' separate literal with no shared text.
        Me.applicationObject.Selection.TypeText("This passage is choppy. Rewrite to improve the flow for clarity.")
    End Sub

    Public Sub Combine(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note speaks of "these sentences", so it reads correctly only when the selection
        ' spans more than one sentence; the code does not check this.
        Me.applicationObject.Selection.TypeText("It would be more effective to combine these sentences. Combine and rewrite.")
    End Sub

    Public Sub SentenceUnclear(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note asks for a rewrite but does not say what is unclear, so any detail has to be
        ' added by the grader in the comment.
        Me.applicationObject.Selection.TypeText("Unclear. Rewrite so that your intended meaning is more apparent to the reader.")
    End Sub

    Public Sub Runon(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Runon and Fragment only name the fault. TypeText leaves the insertion point after the
        ' typed note, so anything the grader types next continues the same comment.
        Me.applicationObject.Selection.TypeText("This is a run-on sentence.")
    End Sub

    Public Sub Fragment(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("This is a sentence fragment.")
    End Sub

    Public Sub Filler(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' "The selected text" in this note assumes the grader selected the filler itself; an
        ' insertion point would anchor the comment without marking what to remove.
        Me.applicationObject.Selection.TypeText("The selected text is filler that adds to the length of your paper without adding sufficient value. Remove it and/or rewrite this portion of your paper.")
    End Sub

    Public Sub Redundant(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note says the point was made earlier but does not say where, so the grader can add
        ' that in the comment.
        Me.applicationObject.Selection.TypeText("This text is repetitive, as you have previously made this point.")
    End Sub

    Public Sub ConfusingLongSentence(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' This note and ConfusingSubject cover different causes of an unclear sentence, length and
        ' subject-verb link, and are chosen by hand.
        Me.applicationObject.Selection.TypeText("Make sure when writing that the sentence is not so long and wordy that the main point is lost. Complex sentences often strengthen a paper, but only when they convey the point clearly.")
    End Sub


    Public Sub ConfusingSubject(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        Me.applicationObject.Selection.TypeText("The subject of your sentence should be easy to understand and clearly connected to the verb. It may help to reorganize the sentence in such a way that relationship between the subjects and verbs is clear.")
    End Sub

    Public Sub InterruptingThought(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note suggests moving the interrupting thought to either end of the sentence and
        ' leaves the choice to the student.
        Me.applicationObject.Selection.TypeText("When a sentence contains an interrupting thought that separates the subject and the verb it can be hard for the reader to grasp the main point of the sentence. Try rearranging the sentence so the interrupting thought is at the beginning or end of the sentence.")
    End Sub

    Public Sub MissingStrongVerbs(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' This is the longest feedback string. TypeText sends it as one call, so the whole text
        ' lands in the comment at once, not split across paragraphs.
        Me.applicationObject.Selection.TypeText("When a sentence is worded in such a way that the verbs are weak it makes the sentence weak. To strengthen the sentence, erase weak verbs and use the nouns in the sentence to create new strong verbs. Strong verbs are common verbs that change their stem spelling (i.e. do not end in -ed) in the simple past tense and past participle forms (e.g., sing-sang-sung or arise-arose-arisen).")
    End Sub

    Public Sub Evidence(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' This is the only sentence-level note about support rather than wording; it does not
        ' check the paper for citations.
        Me.applicationObject.Selection.TypeText("You have yet to discuss the evidence or cite any works that support this assertion.")
    End Sub

    ''' <summary>
    ''' Transition feedback. Transition suggests example connectives, while TransitionWeak only
    ''' states that the link is missing or weak.
    ''' </summary>
    Public Sub Transition(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The sample connectives in parentheses are typed as part of the note.
        Me.applicationObject.Selection.TypeText("Include a transition for greater clarity (e.g. likewise, for example, in contrast, accordingly).")
    End Sub

    Public Sub TransitionWeak(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' TransitionWeak offers no examples, so it stays short where Transition lists options.
        Me.applicationObject.Selection.TypeText("Your transitional statement is missing or is too weak.")
    End Sub

    Public Sub Parallel(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' Parallel gives the rule in one sentence with no example, unlike most of the contrast
        ' notes above.
        Me.applicationObject.Selection.TypeText("Use parallel construction within sentence format.")
    End Sub


    ''' <summary>
    ''' Paragraph-organization feedback. The comment attaches to whatever range is selected, so for
    ''' NewParagraph and NoNewParagraph the grader should select the sentence in question.
    ''' </summary>
    Public Sub NewParagraph(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' For NewParagraph the comment should sit on the sentence that ought to start the new
        ' paragraph.
        Me.applicationObject.Selection.TypeText("This sentence should be a new paragraph.")
    End Sub

    Public Sub NoNewParagraph(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The literal ends in a space, which is typed into the comment along with the advice.
        Me.applicationObject.Selection.TypeText("This sentence should not begin a new paragraph. Combine and integrate this into the previous paragraph to make the organization clearer and more logical. ")
    End Sub

    Public Sub ParagraphTooLong(ByVal control As IRibbonControl)
        Me.applicationObject.Selection.Comments.Add(Me.applicationObject.Selection.Range)
        ' The note gives no length limit; nothing in the handler measures the paragraph it is
        ' attached to.
        Me.applicationObject.Selection.TypeText("In most writing, excessively long paragraphs should be avoided.")
    End Sub

#End Region

End Class

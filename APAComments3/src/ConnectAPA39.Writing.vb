Imports Microsoft.Office.Interop
Partial Public Class ConnectAPA39
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments

    ''' <summary>
    ''' Ribbon button handler. The ribbon binds onAction callbacks by method name and by this exact
    ''' single IRibbonControl signature. Renaming a handler or changing its parameter therefore
    ''' detaches its button. The control argument is never read, so a handler acts the same
    ''' whichever button calls it. Every handler below uses the same add-then-type pair and differs
    ''' only in the text.
    ''' </summary>
    Public Sub InsertLine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment has to be added before anything is typed. Comments.Add with no text leaves
        ' the selection inside the new, empty comment, and that is where TypeText writes. If the
        ' two lines were swapped, the feedback would be typed into the paper itself. With Word's
        ' replace-selection option on, it would also overwrite the selected words.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText writes at the current selection, which after Add is the comment body. If Add
        ' throws because Word refuses a comment at this spot, this line never runs and nothing is
        ' typed. No handler catches errors, so the COM exception goes back to Office.
        applicationObject.Selection.TypeText("Insert a line here.")
    End Sub

    ''' <summary>
    ''' Removeextraline gives the opposite advice to InsertLine: one asks for a line to be added at
    ''' the anchor, and this one asks for the line there to be deleted. The grader picks between
    ''' them by what the selection sits on.
    ''' </summary>
    Public Sub Removeextraline(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment's scope is whatever range is selected when the button is pressed. Selecting
        ' the blank line itself therefore marks exactly the line the message asks to remove.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText leaves the selection collapsed just after the typed text, still inside the
        ' comment. The next button's Comments.Add takes its anchor from wherever the selection is
        ' at that moment, so the user clicks back into the paper between comments.
        applicationObject.Selection.TypeText("There is an unnecessary line here; delete it.")
    End Sub

    Public Sub IncorrectMargins(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Margins belong to the page setup, not to any run of text. The selected range here only
        ' decides where in the paper the comment appears; no margin value is read or compared.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your margins appear to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    Public Sub ReReadSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Like the margins message, this one concerns a formatting setting. The handler reads no
        ' spacing value and only attaches the fixed text to the current selection.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your line spacing appears to be incorrect. Please re-read the assignment instructions to correct this error.")
    End Sub

    ''' <summary>
    ''' PronounAmbiguity and PronounAgreement are separate callbacks with separate literals. Editing
    ''' one message leaves the other unchanged, and the ribbon markup names each one.
    ''' </summary>
    Public Sub PronounAmbiguity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' One comment carries all three points (pronouns, voice and vague comparisons), whichever
        ' of them the selected text actually shows.
        applicationObject.Selection.TypeText("Do not use pronouns referring to the previous sentence, thought, or idea. Ambiguity in the use of voice and the use of vague comparisons should be avoided because it creates confusion within the paper.")
    End Sub

    Public Sub PronounAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Pronouns are used to replace nouns and should agree with all other words in the sentence both in number and in gender.")
    End Sub

    Public Sub Anthropomorphism(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message names no particular word. The selection should cover the phrase that gives
        ' human qualities to an animal or thing, so the comment points at it.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Expression of human qualities should not be used when referring to animals or things.")
    End Sub

    Public Sub Contractions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Short messages like this one go through the same single TypeText call as the longest
        ' ones. Text length does not change how the add-then-type pair behaves.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid using contractions in formal writing.")
    End Sub

    ''' <summary>
    ''' WeakLanguage and StrongLanguage give opposite advice, hedging too much versus claiming too
    ''' much. Each has its own callback, and the grader picks the one that matches the selected
    ''' wording.
    ''' </summary>
    Public Sub WeakLanguage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parenthetical e.g. with its periods is plain text inside the literal and is typed
        ' exactly as written.
        applicationObject.Selection.TypeText("The language in this passage is too weak. Do not use qualifying language (e.g., seems or tends) when definitive language is appropriate.")
    End Sub

    Public Sub StrongLanguage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The quoted words use straight single quotes, which need no escaping inside a VB string
        ' literal.
        applicationObject.Selection.TypeText("The use of strong language such as 'prove,' is not proper in scientific writing. Terms indicating evidence for something should be more cautious such as 'suggests' or 'supports.'")
    End Sub

    Public Sub Drama(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' As in every handler here, the selected text is never inspected. The comment is added
        ' whether or not the passage is actually dramatic.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Colorful and dramatic language or overly creative writing that draws away from scientific ideas or structure of the paper is distracting.")
    End Sub

    Public Sub Vagueness(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Vagueness and Casual end with the same clause, written out separately in each literal.
        applicationObject.Selection.TypeText("Vague statements diminish the scientific quality of the paper and allows for confusion.")
    End Sub

    Public Sub Casual(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Because that shared ending lives in two separate strings, rewording it means editing
        ' both this literal and the one in Vagueness.
        applicationObject.Selection.TypeText("Casual language statements diminish the scientific quality of the paper and allows for confusion.")
    End Sub

    Public Sub QuoteOveruse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The message asks for paraphrase, so the selection is best set over the quoted passage
        ' itself. The handler does not check that the range holds a quotation.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Direct quotes should be used sparingly. Paraphrase and integrate this passage.")
    End Sub

    Public Sub RhetoricalQuestions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment is added even if the selection contains no question, since the handler
        ' inspects nothing beyond the selection's range.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid using rhetorical questions in formal writing as they rarely add any value.")
    End Sub

    ''' <summary>
    ''' UnfamiliarTerm and TermOveruse both target terminology but ask for different fixes: define
    ''' the term at first use, versus stop repeating it.
    ''' </summary>
    Public Sub UnfamiliarTerm(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The advice refers to the term's first use in the text. It makes the most sense when the
        ' selection is on that first occurrence, which the handler does not locate itself.
        applicationObject.Selection.TypeText("This term is not familiar enough to use without definition. Define this term the first time you use it in text so that the reader understands the use of the term throughout the paper.")
    End Sub

    Public Sub TermOveruse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The (i.e., jargon) aside is ordinary text within the literal and reaches the comment
        ' unchanged.
        applicationObject.Selection.TypeText("The overuse of technical terms (i.e., jargon) that are unnecessary or irrelevant weakens the paper. Try to be creative in word expression and not use the same term repeatedly.")
    End Sub

    Public Sub Labelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This literal ends with a space, and that space is typed into the comment as well.
        applicationObject.Selection.TypeText("Make sure when identifying participants that sensitivity is given in how the participants are labeled. For example, an appropriate way to address a group of people within a paper would be 'individuals who have been diagnosed with a personality disorder' rather than addressing the group as 'the personality disorder group.' ")
    End Sub

    Public Sub RaceandEthnicitySensitivity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message names no specific term, so the anchor range is what tells the writer which
        ' reference to race or ethnicity is meant.
        applicationObject.Selection.TypeText("Specific appropriate terms should be used in reference to ethnicity and race consistently throughout the paper.")
    End Sub

    Public Sub GenderBias(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The spaced . . . sequences are separate period and space characters typed one by one,
        ' not a single ellipsis character.
        applicationObject.Selection.TypeText("Rewrite this passage to remove the masculine pronoun that refers to both sexes. This can be done through the use of articles (e.g., a police officer) or plural nouns (e.g., when police officers . . ., they . . .).")
    End Sub

    Public Sub Plagiarism(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The apostrophes in this message are typographic (’), not ASCII. The same goes for the
        ' quote marks and dashes in later messages. This file has to stay saved in a Unicode
        ' encoding, or these characters will be garbled in the comments typed into the paper.
        applicationObject.Selection.TypeText("This passage appears to be plagiarized. Plagiarism includes: a) failing to cite another’s work when you have used that person’s ideas; b) copying another’s work or just changing a word or two in a passage or phrase (even if you cite it); c) copying another’s work without appropriate quotation citation; or d) copying your own work without appropriate citation. Make sure that your paper does not contain plagiarism.")
    End Sub

    ''' <summary>
    ''' FirstPerson, SecondPerson and ThirdPerson differ in wording, and each needs its own method.
    ''' The ribbon binds one callback name per button, and the control argument that could tell
    ''' buttons apart is not read.
    ''' </summary>
    Public Sub FirstPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid using first person in formal writing.")
    End Sub

    Public Sub SecondPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid using second person in formal writing.")
    End Sub

    Public Sub ThirdPerson(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This message addresses self-reference in the third person rather than banning third
        ' person outright, unlike the first- and second-person messages above.
        applicationObject.Selection.TypeText("Do not refer to yourself in the third person.")
    End Sub

    Public Sub EditorialWe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' EditorialWe allows we for coauthors. It fits selections where we appears without
        ' coauthors, which the handler leaves to the grader to judge.
        applicationObject.Selection.TypeText("Use 'we' only when referring to yourself and your coauthors.")
    End Sub

    ''' <summary>
    ''' ActiveVoice and PassiveVoice point in opposite directions. PassiveVoice limits itself to
    ''' this instance, so it suits a single sentence rather than a whole passage.
    ''' </summary>
    Public Sub ActiveVoice(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use verbs in the active rather than passive voice.")
    End Sub

    Public Sub PassiveVoice(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In this instance, use passive voice to draw attention to the object of the sentence.")
    End Sub

    ''' <summary>
    ''' The four tense handlers share the add-then-type pair. Past, present and future each ask for
    ''' one tense at the anchor.
    ''' </summary>
    Public Sub UsePastTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use past tense.")
    End Sub

    Public Sub UsePresentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use present tense.")
    End Sub

    Public Sub UseFutureTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use future tense.")
    End Sub

    ''' <summary>
    ''' UseConsistentTense speaks of this passage, so it suits a selection spanning several
    ''' sentences rather than a single verb.
    ''' </summary>
    Public Sub UseConsistentTense(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use consistent verb tense throughout this passage.")
    End Sub

    Public Sub PunctPeriods(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Each Punct message shows its mark in parentheses with spaces, such as ( . ). This keeps
        ' the mark apart from the sentence's own punctuation in the typed comment.
        applicationObject.Selection.TypeText("Periods ( . ) are most frequently used to end declarative sentences. They are also used in many abbreviations (e.g., Ph.D., Dr., Mrs.) and when noting initials in a name, such as D. B. Cooper.")
    End Sub

    Public Sub PunctCommas(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example list inside the literal uses ordinary commas, which VB treats as text within
        ' the quotes, not as argument separators.
        applicationObject.Selection.TypeText("When presenting lists of three or more items, be sure to separate each item with a comma (e.g., milk, bread, and butter). Commas may also be used to assist the reader in making sense of long passages or compound sentences by indicating opportunities for brief pauses.")
    End Sub

    ''' <summary>
    ''' The method name's spelling is what the ribbon markup must call. Correcting the missing
    ''' letter changes the callback name and detaches the button.
    ''' </summary>
    Public Sub PunctExclmationMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an exclamation point ( ! ) to convey emphasis of a particular point or an outburst/outcry in dialogue, but use it sparingly to avoid undermining the strength of your text. This mark should appear within quotes, brackets, and parentheses only when it is part of the original text.")
    End Sub

    Public Sub PunctColons(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Colon, semicolon and the later mark handlers all follow the same display pattern, with
        ' the mark set off in spaced parentheses.
        applicationObject.Selection.TypeText("Add a colon ( : ) after a key phrase/clause in order to add subsequent text that emphasizes or elaborates upon the meaning of the key phrase/clause.")
    End Sub

    Public Sub PunctSemicolons(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A semicolon ( ; ) should be used to separate independent clauses within a sentence.")
    End Sub

    Public Sub PunctSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The mark in parentheses is the typographic ‘ character and, like the Plagiarism text,
        ' relies on the file's Unicode encoding.
        applicationObject.Selection.TypeText("Single quotation marks ( ‘ ) can be used within double quotation marks to denote text that was originally contained within double quotes in the original passage or source material.")
    End Sub

    Public Sub PunctDoubleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The mark shown is ″, not an ASCII double quote. An ASCII " inside a VB string literal
        ' would have to be written twice ("") to stay part of the text.
        applicationObject.Selection.TypeText("Double quotation marks ( ″ ) are used at the beginning and ending of a (non-block) direct quotation. They can also be used to convey the ironic or slang nature of a word or phrase or to identify article or chapter titles within text.")
    End Sub

    Public Sub PunctApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This literal ends with a space after the last sentence, and the space is typed into the
        ' comment. Its parenthesised mark is the same ‘ character shown in the single-quote
        ' message, while the examples use ’.
        applicationObject.Selection.TypeText("An apostrophe ( ‘ ) can be used to indicate the possessive form of nouns and to indicate the omission of letters in a contraction. To make a singular noun possessive, add an apostrophe followed by an S (e.g., the cat’s toy). To make a plural noun possessive, add an S followed by an apostrophe (e.g., the teachers’ salaries). An apostrophe is never used to make a singular word plural. An apostrophe can also be used to create contractions (e.g., can’t, won’t, shouldn’t). ")
    End Sub

    Public Sub PunctParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The nested parentheses, the (a), (b), (c) series and the citation-like text are plain
        ' characters inside the quotes, so they are typed exactly as shown.
        applicationObject.Selection.TypeText("Parentheses ( ) are most often used to identify independent elements within a sentence or paragraph, such as reference citations (See Table 12). They are also used to denote items appearing in a series (e.g., (a) Apples, (b) Pears, (c) Oranges), and to enclose certain numerical or statistical data, such as formulas, equations, and statistical information (Chapter 4, 4.09, p. 93).")
    End Sub

    Public Sub PunctBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Square brackets have no special meaning inside a VB string literal and reach the comment
        ' as written.
        applicationObject.Selection.TypeText("Brackets ( [ ] ) are used highlight changes to quotations added by someone other than the author of the source material. Brackets can also be used to insert parenthetical material within text already enclosed within parentheses, or to denote certain types of statistical data, such as confidence intervals.")
    End Sub

    Public Sub PunctHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The mark here is the ASCII hyphen-minus, the only one of the three dash messages written
        ' with an ASCII dash.
        applicationObject.Selection.TypeText("Use a hyphen ( - ) when creating compound terms from more than one word.")
    End Sub

    Public Sub PunctEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' These are en dashes, a different character from the hyphen in the message above.
        ' Replacing them with hyphens would erase the distinction the example is showing.
        applicationObject.Selection.TypeText("Use an en dash ( – ) to join words of similar weight in a compound adjective, such as heart–lung transplant or blackberry–rhubarb pie.")
    End Sub

    Public Sub PunctEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The em dash is a third distinct character, separate from both the hyphen and the en
        ' dash, and it also relies on the Unicode encoding.
        applicationObject.Selection.TypeText("Use an em dash ( — ) to add text to a sentence that supplements or diverges from the main clause. No spaces should appear to either side of the em dash.")
    End Sub

    Public Sub Spelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This comment does not consult Word's own spelling checker. Nothing asks Word whether the
        ' selected word is actually misspelled.
        applicationObject.Selection.TypeText("This word is misspelled.")
    End Sub

    ''' <summary>
    ''' Singular and Plural both say the word, so the selection is best limited to the single word
    ''' being corrected.
    ''' </summary>
    Public Sub Singular(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The word should be singular.")
    End Sub

    Public Sub Plural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The word should be plural.")
    End Sub

    Public Sub MissingWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Where a word is absent there is nothing to select. The grader places the selection where
        ' the word belongs, and that range becomes the comment's anchor.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A word is missing here.")
    End Sub

    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like every other handler, this one has no error handling. If Comments.Add fails, the
        ' exception returns to Office and no text is typed.
        applicationObject.Selection.TypeText("The singular and plural forms of subject and verb must agree.")
    End Sub

End Class

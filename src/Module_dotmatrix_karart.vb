''' <summary>
''' Gives the dot controls of two dot-matrix forms a fixed look by writing constant values onto them
''' through the forms' default instances. Each public sub works on one form in two passes: first
''' every dot control gets the same background image from the project resources, then the same
''' controls get RightToLeft set to Yes. karart covers 64 controls on Form_dot_matrix in eight
''' groups of eight with the dotaktif image, and dot_8x16_karart covers 128 controls on
''' Form_dotmatris_8x16 in sixteen groups of eight with dotaktif10. Neither sub takes arguments,
''' reads current values or returns anything, so they can be called in any order and a repeated call
''' gives the same end state.
''' </summary>
Module Module_dotmatrix_karart

    ''' <summary>
    ''' Takes no input and returns nothing. Form_dot_matrix is reached through its VB default
    ''' instance, so the values land on that instance only. If that instance was never created, or
    ''' has been closed and disposed, the reference builds a new one, which keeps these settings
    ''' until it is shown. A separate copy made with New is not touched. Default instances are kept
    ''' per thread, so call this on the UI thread that shows the form.
    ''' </summary>
    Public Sub karart()
        'Form_dot_matrix Birler Basamağı
        Form_dot_matrix.bir0.BackgroundImage = My.Resources.dotaktif
        ' Each group covers eight controls whose names end in 0, 2, 4, 8, 16, 32, 64 and 127. A
        ' dot control added to the form is not reached by this sub until it gets a line here and a
        ' matching line in the RightToLeft pass below.
        Form_dot_matrix.bir2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bir4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bir8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bir16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bir32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bir64.BackgroundImage = My.Resources.dotaktif
        ' The last control of each group on this form ends in 127, while Form_dotmatris_8x16 uses
        ' 128 at the matching position, so a line copied between the two subs has to be renamed to
        ' the target form's own control.
        Form_dot_matrix.bir127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix İkiler Basamağı
        Form_dot_matrix.iki0.BackgroundImage = My.Resources.dotaktif
        ' The iki group repeats the bir pattern with only the prefix changed. Eight prefixes times
        ' eight suffixes give the 64 controls, and this per-group layout is the same in both
        ' passes.
        Form_dot_matrix.iki2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki64.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.iki127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Üçler Basamağı
        Form_dot_matrix.uc0.BackgroundImage = My.Resources.dotaktif
        ' Assignments are unconditional: a dot that already shows dotaktif is set again rather
        ' than skipped. Each image set invalidates its control, so the matrix repaints once the UI
        ' thread handles paint messages after this sub returns.
        Form_dot_matrix.uc2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc64.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.uc127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Dörtlerr Basamağı
        Form_dot_matrix.dort0.BackgroundImage = My.Resources.dotaktif
        ' Line order inside a pass carries no meaning, because every line writes a different
        ' control and none reads another. The lines may be regrouped or sorted without changing
        ' the result.
        Form_dot_matrix.dort2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.dort4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.dort8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.dort16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.dort32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.dort64.BackgroundImage = My.Resources.dotaktif
        ' The eight groups, bir through sekiz, appear in the same order as the first eight groups
        ' of dot_8x16_karart, so the two subs line up group for group up to sekiz.
        Form_dot_matrix.dort127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Beşler Basamağı
        Form_dot_matrix.bes0.BackgroundImage = My.Resources.dotaktif
        ' All 64 dots read the same resource property. To give this form a different dot image,
        ' change this name on every one of these lines, or replace the image stored under
        ' dotaktif, which affects every use of that resource.
        Form_dot_matrix.bes2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes64.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.bes127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Altilar Basamağı
        Form_dot_matrix.alti0.BackgroundImage = My.Resources.dotaktif
        ' Each line resolves Form_dot_matrix through the default-instance property again rather
        ' than through a local variable. Within one call on one thread every line still reaches
        ' the same instance, so all 64 controls belong to one window.
        Form_dot_matrix.alti2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.alti4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.alti8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.alti16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.alti32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.alti64.BackgroundImage = My.Resources.dotaktif
        ' No exception handler surrounds these lines. If any assignment throws, the controls set
        ' before it keep the new image, and every later control stays as it was, including the
        ' whole RightToLeft pass.
        Form_dot_matrix.alti127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Yedilerr Basamağı
        Form_dot_matrix.yedi0.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.yedi64.BackgroundImage = My.Resources.dotaktif
        ' Last line of the image pass: at this point all 64 dots share dotaktif, while their
        ' RightToLeft still holds whatever value it had before the call.
        Form_dot_matrix.yedi127.BackgroundImage = My.Resources.dotaktif
        'Form_dot_matrix Sekizler Basamağı
        Form_dot_matrix.sekiz0.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz2.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz4.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz8.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz16.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz32.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz64.BackgroundImage = My.Resources.dotaktif
        Form_dot_matrix.sekiz127.BackgroundImage = My.Resources.dotaktif

        'FİGÜRLERİN SAĞA YATIRILMASI

        'Form_dot_matrix Birler Basamağı
        Form_dot_matrix.bir0.RightToLeft = RightToLeft.Yes
        ' The second pass visits the same 64 controls in the same group order and sets only
        ' RightToLeft. It does not use the images set above, so swapping the two passes would
        ' leave the same final state.
        Form_dot_matrix.bir2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir64.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bir127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix İkiler Basamağı
        Form_dot_matrix.iki0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.iki64.RightToLeft = RightToLeft.Yes
        ' Setting Yes explicitly overrides the ambient value these controls would otherwise
        ' inherit from their parent, so a later change to the form's own RightToLeft no longer
        ' reaches them.
        Form_dot_matrix.iki127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Üçler Basamağı
        Form_dot_matrix.uc0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc64.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.uc127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Dörtlerr Basamağı
        Form_dot_matrix.dort0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.dort64.RightToLeft = RightToLeft.Yes
        ' Nothing in this module sets RightToLeft back to No, so once karart runs these controls
        ' stay at Yes through any further calls.
        Form_dot_matrix.dort127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Beşler Basamağı
        Form_dot_matrix.bes0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.bes64.RightToLeft = RightToLeft.Yes
        ' Any Control-derived type can fill these names, since both BackgroundImage and
        ' RightToLeft are defined on Control.
        Form_dot_matrix.bes127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Altilar Basamağı
        Form_dot_matrix.alti0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti64.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.alti127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Yedilerr Basamağı
        Form_dot_matrix.yedi0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi64.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.yedi127.RightToLeft = RightToLeft.Yes
        'Form_dot_matrix Sekizler Basamağı
        Form_dot_matrix.sekiz0.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz2.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz4.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz8.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz16.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz32.RightToLeft = RightToLeft.Yes
        Form_dot_matrix.sekiz64.RightToLeft = RightToLeft.Yes
        ' Closes the second pass. karart makes 128 assignments in all, two per control. Removing
        ' one line leaves that control with its old value for that one property, while every other
        ' control still changes.
        Form_dot_matrix.sekiz127.RightToLeft = RightToLeft.Yes

    End Sub

    ''' <summary>
    ''' Runs the same two-pass routine as karart on the Form_dotmatris_8x16 default instance: 128
    ''' controls in sixteen groups of eight get the dotaktif10 image and then RightToLeft Yes. It
    ''' shares no state with karart, so calling it leaves Form_dot_matrix untouched, and the
    ''' default-instance and UI-thread rules hold here as well.
    ''' </summary>
    Public Sub dot_8x16_karart()
        'Form_dotmatris_8x16 Birler Basamağı
        Form_dotmatris_8x16.bir0.BackgroundImage = My.Resources.dotaktif10
        ' Groups on this form use the suffixes 0, 2, 4, 8, 16, 32, 64 and 128. Sixteen groups of
        ' eight controls match the 8x16 in the form's name, giving 128 dots per pass.
        Form_dotmatris_8x16.bir2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bir128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 İkiler Basamağı
        Form_dotmatris_8x16.iki0.BackgroundImage = My.Resources.dotaktif10
        ' The image here is dotaktif10, not the dotaktif used by karart, so the two forms can show
        ' different dot images, and an edit to one resource name does not carry over to the other
        ' form.
        Form_dotmatris_8x16.iki2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.iki128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Üçler Basamağı
        Form_dotmatris_8x16.uc0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.uc128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Dörtlerr Basamağı
        Form_dotmatris_8x16.dort0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dort128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Beşler Basamağı
        Form_dotmatris_8x16.bes0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.bes64.BackgroundImage = My.Resources.dotaktif10
        ' Each line only assigns a property, so a control that is hidden or not yet visible still
        ' takes the new image and shows it when it next appears.
        Form_dotmatris_8x16.bes128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Altilar Basamağı
        Form_dotmatris_8x16.alti0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.alti128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Yedilerr Basamağı
        Form_dotmatris_8x16.yedi0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.yedi128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Sekizler Basamağı
        Form_dotmatris_8x16.sekiz0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.sekiz128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Dokuzlar Basamağı
        Form_dotmatris_8x16.dokuz0.BackgroundImage = My.Resources.dotaktif10
        ' Groups dokuz through onalti have no matching lines in karart, which stops at sekiz. A
        ' change made to the first eight groups here has to be repeated in karart if both forms
        ' are to stay alike.
        Form_dotmatris_8x16.dokuz2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.dokuz128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 Onlar Basamağı
        Form_dotmatris_8x16.on0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.on128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnBirler Basamağı
        Form_dotmatris_8x16.onbir0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbir128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnİkiLer Basamağı
        Form_dotmatris_8x16.oniki0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.oniki64.BackgroundImage = My.Resources.dotaktif10
        ' Each group is a fixed block of eight lines. A further group added to the form needs one
        ' block in this pass and one in the RightToLeft pass, or its dots keep their earlier
        ' values.
        Form_dotmatris_8x16.oniki128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnÜçler Basamağı
        Form_dotmatris_8x16.onuc0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onuc128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnDörtler Basamağı
        Form_dotmatris_8x16.ondort0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.ondort128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnBeşler Basamağı
        Form_dotmatris_8x16.onbes0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes64.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onbes128.BackgroundImage = My.Resources.dotaktif10
        'Form_dotmatris_8x16 OnAltılar Basamağı
        Form_dotmatris_8x16.onalti0.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti2.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti4.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti8.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti16.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti32.BackgroundImage = My.Resources.dotaktif10
        Form_dotmatris_8x16.onalti64.BackgroundImage = My.Resources.dotaktif10
        ' End of the image pass: all 128 controls now carry dotaktif10, while RightToLeft on each
        ' still has its value from before the call.
        Form_dotmatris_8x16.onalti128.BackgroundImage = My.Resources.dotaktif10

        'FİGÜRLERİN SAĞA YATIRILMASI

        'Form_dotmatris_8x16 Birler Basamağı
        Form_dotmatris_8x16.bir0.RightToLeft = RightToLeft.Yes
        ' The RightToLeft pass walks the same 128 controls in the same sixteen-group order and
        ' does not depend on the images, so it could run first with the same final state. The
        ' explicit Yes again stops these controls from inheriting the value from their parent.
        Form_dotmatris_8x16.bir2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bir128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 İkiler Basamağı
        Form_dotmatris_8x16.iki0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.iki128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Üçler Basamağı
        Form_dotmatris_8x16.uc0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.uc128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Dörtlerr Basamağı
        Form_dotmatris_8x16.dort0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dort64.RightToLeft = RightToLeft.Yes
        ' These lines mirror the image lines block for block, so checking a group means comparing
        ' its eight names in both passes. The last suffix here must match the 128 used in the
        ' image pass, not the 127 used in karart.
        Form_dotmatris_8x16.dort128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Beşler Basamağı
        Form_dotmatris_8x16.bes0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.bes128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Altilar Basamağı
        Form_dotmatris_8x16.alti0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.alti128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Yedilerr Basamağı
        Form_dotmatris_8x16.yedi0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.yedi128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Sekizler Basamağı
        Form_dotmatris_8x16.sekiz0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.sekiz128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Dokuzlar Basamağı
        Form_dotmatris_8x16.dokuz0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.dokuz64.RightToLeft = RightToLeft.Yes
        ' The dokuz through onalti blocks in this pass must list the same names as their
        ' image-pass blocks. A name present in only one pass leaves that dot with only one of the
        ' two settings.
        Form_dotmatris_8x16.dokuz128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 Onlar Basamağı
        Form_dotmatris_8x16.on0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.on128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnBirler Basamağı
        Form_dotmatris_8x16.onbir0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbir128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnİkiLer Basamağı
        Form_dotmatris_8x16.oniki0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.oniki128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnÜçler Basamağı
        Form_dotmatris_8x16.onuc0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onuc128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnDörtler Basamağı
        Form_dotmatris_8x16.ondort0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.ondort128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnBeşler Basamağı
        Form_dotmatris_8x16.onbes0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes64.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onbes128.RightToLeft = RightToLeft.Yes
        'Form_dotmatris_8x16 OnAltılar Basamağı
        Form_dotmatris_8x16.onalti0.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti2.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti4.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti8.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti16.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti32.RightToLeft = RightToLeft.Yes
        Form_dotmatris_8x16.onalti64.RightToLeft = RightToLeft.Yes
        ' Last of 256 assignments in this sub, two for each control. When the sub returns, every
        ' listed dot on Form_dotmatris_8x16 shows dotaktif10 with RightToLeft Yes, and a repeat
        ' call reassigns the same values.
        Form_dotmatris_8x16.onalti128.RightToLeft = RightToLeft.Yes

    End Sub


End Module

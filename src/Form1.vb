Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both generators are built by field initializers, and those run before the body of New. So
    ''' they already exist when InitializeComponent is called. The parameterless System.Random
    ''' constructor on .NET Framework seeds itself from Environment.TickCount, so the sequence
    ''' depends on when the form is created. System.Random is not thread-safe, so calls on it belong
    ''' on the UI thread that created the form.
    ''' </summary>
    Dim genRand As New System.Random
    ''' <summary>
    ''' This is a separate instance from genRand, built by the same parameterless constructor, so it
    ''' is also seeded from the tick count at construction. Two instances created within the same
    ''' tick get the same seed and return the same sequence. Nothing should count on genRand and
    ''' genRand2 giving different values.
    ''' </summary>
    Dim genRand2 As New System.Random

    ''' <summary>
    ''' The slots run from Form3 to Form1000, which is 1000 - 3 + 1 = 998 fields. Dim at class level
    ''' makes each one Private, and each starts as Nothing. Code that reads a slot must test for
    ''' Nothing before calling into it. A modeless Windows Forms window is disposed when it closes,
    ''' but the slot still refers to it. A slot can therefore hold a disposed form, so check
    ''' IsDisposed before showing it again. These are separate fields, not an array, so no loop can
    ''' index them. Adding, removing or renaming a slot means editing every place that names it.
    ''' </summary>
    Dim Form3 As Form2
    ''' <summary>
    ''' In the shown code, each slot is read and written only through ShowSlot's ByRef parameter, so
    ''' the Form2 that ShowSlot builds is stored back in this field and outlives the click. If that
    ''' parameter were ByVal, the new window would still appear, but the field would stay Nothing,
    ''' and every click would build yet another window for the same slot.
    ''' </summary>
    Dim Form4 As Form2
    ''' <summary>
    ''' A class field passed ByRef is passed as its own storage, not as a copy. The moment ShowSlot
    ''' assigns its parameter, this field already holds the new window, before ShowSlot goes on to
    ''' set the location or show it.
    ''' </summary>
    Dim Form5 As Form2
    Dim Form6 As Form2
    Dim Form7 As Form2
    Dim Form8 As Form2
    Dim Form9 As Form2
    ''' <summary>
    ''' FormN is slot number N - 2 in the order btnSwitch_Click visits them. Form10 is slot 8 and is
    ''' filled and shown by the 8th ShowSlot call, after seven other windows have been placed on
    ''' that click.
    ''' </summary>
    Dim Form10 As Form2
    Dim Form11 As Form2
    Dim Form12 As Form2
    Dim Form13 As Form2
    Dim Form14 As Form2
    ''' <summary>
    ''' Before the first click every slot is Nothing. The first click therefore constructs 998 Form2
    ''' instances in a row, one inside each ShowSlot call, each just before its own window is
    ''' positioned and shown.
    ''' </summary>
    Dim Form15 As Form2
    Dim Form16 As Form2
    Dim Form17 As Form2
    Dim Form18 As Form2
    Dim Form19 As Form2
    Dim Form20 As Form2
    Dim Form21 As Form2
    Dim Form22 As Form2
    Dim Form23 As Form2
    Dim Form24 As Form2
    Dim Form25 As Form2
    Dim Form26 As Form2
    Dim Form27 As Form2
    Dim Form28 As Form2
    Dim Form29 As Form2
    Dim Form30 As Form2
    Dim Form31 As Form2
    Dim Form32 As Form2
    Dim Form33 As Form2
    Dim Form34 As Form2
    Dim Form35 As Form2
    Dim Form36 As Form2
    Dim Form37 As Form2
    Dim Form38 As Form2
    Dim Form39 As Form2
    Dim Form40 As Form2
    Dim Form41 As Form2
    Dim Form42 As Form2
    Dim Form43 As Form2
    Dim Form44 As Form2
    Dim Form45 As Form2
    Dim Form46 As Form2
    Dim Form47 As Form2
    Dim Form48 As Form2
    Dim Form49 As Form2
    Dim Form50 As Form2
    Dim Form51 As Form2
    Dim Form52 As Form2
    Dim Form53 As Form2
    Dim Form54 As Form2
    Dim Form55 As Form2
    Dim Form56 As Form2
    Dim Form57 As Form2
    Dim Form58 As Form2
    Dim Form59 As Form2
    Dim Form60 As Form2
    Dim Form61 As Form2
    Dim Form62 As Form2
    Dim Form63 As Form2
    Dim Form64 As Form2
    Dim Form65 As Form2
    Dim Form66 As Form2
    Dim Form67 As Form2
    Dim Form68 As Form2
    Dim Form69 As Form2
    Dim Form70 As Form2
    Dim Form71 As Form2
    Dim Form72 As Form2
    Dim Form73 As Form2
    Dim Form74 As Form2
    Dim Form75 As Form2
    Dim Form76 As Form2
    Dim Form77 As Form2
    Dim Form78 As Form2
    Dim Form79 As Form2
    Dim Form80 As Form2
    Dim Form81 As Form2
    Dim Form82 As Form2
    Dim Form83 As Form2
    Dim Form84 As Form2
    Dim Form85 As Form2
    Dim Form86 As Form2
    Dim Form87 As Form2
    Dim Form88 As Form2
    Dim Form89 As Form2
    Dim Form90 As Form2
    Dim Form91 As Form2
    Dim Form92 As Form2
    Dim Form93 As Form2
    Dim Form94 As Form2
    Dim Form95 As Form2
    Dim Form96 As Form2
    Dim Form97 As Form2
    Dim Form98 As Form2
    Dim Form99 As Form2
    ''' <summary>
    ''' Form100 is slot 98. On the first click after Form1 is built, its X offset is the 98th value
    ''' drawn from genRand and its Y offset the 98th from genRand2, because in the shown code
    ''' nothing else draws from either generator and each ShowSlot call takes exactly one value from
    ''' each.
    ''' </summary>
    Dim Form100 As Form2
    Dim Form101 As Form2
    Dim Form102 As Form2
    Dim Form103 As Form2
    Dim Form104 As Form2
    Dim Form105 As Form2
    Dim Form106 As Form2
    Dim Form107 As Form2
    Dim Form108 As Form2
    Dim Form109 As Form2
    Dim Form110 As Form2
    Dim Form111 As Form2
    Dim Form112 As Form2
    Dim Form113 As Form2
    Dim Form114 As Form2
    Dim Form115 As Form2
    Dim Form116 As Form2
    Dim Form117 As Form2
    Dim Form118 As Form2
    Dim Form119 As Form2
    Dim Form120 As Form2
    Dim Form121 As Form2
    Dim Form122 As Form2
    Dim Form123 As Form2
    Dim Form124 As Form2
    Dim Form125 As Form2
    Dim Form126 As Form2
    Dim Form127 As Form2
    Dim Form128 As Form2
    Dim Form129 As Form2
    Dim Form130 As Form2
    Dim Form131 As Form2
    Dim Form132 As Form2
    Dim Form133 As Form2
    Dim Form134 As Form2
    Dim Form135 As Form2
    Dim Form136 As Form2
    Dim Form137 As Form2
    Dim Form138 As Form2
    Dim Form139 As Form2
    Dim Form140 As Form2
    Dim Form141 As Form2
    Dim Form142 As Form2
    Dim Form143 As Form2
    Dim Form144 As Form2
    Dim Form145 As Form2
    Dim Form146 As Form2
    Dim Form147 As Form2
    Dim Form148 As Form2
    Dim Form149 As Form2
    Dim Form150 As Form2
    Dim Form151 As Form2
    Dim Form152 As Form2
    Dim Form153 As Form2
    Dim Form154 As Form2
    Dim Form155 As Form2
    Dim Form156 As Form2
    Dim Form157 As Form2
    Dim Form158 As Form2
    Dim Form159 As Form2
    Dim Form160 As Form2
    Dim Form161 As Form2
    Dim Form162 As Form2
    Dim Form163 As Form2
    Dim Form164 As Form2
    Dim Form165 As Form2
    Dim Form166 As Form2
    Dim Form167 As Form2
    Dim Form168 As Form2
    Dim Form169 As Form2
    Dim Form170 As Form2
    Dim Form171 As Form2
    Dim Form172 As Form2
    Dim Form173 As Form2
    Dim Form174 As Form2
    Dim Form175 As Form2
    Dim Form176 As Form2
    Dim Form177 As Form2
    Dim Form178 As Form2
    Dim Form179 As Form2
    Dim Form180 As Form2
    Dim Form181 As Form2
    Dim Form182 As Form2
    Dim Form183 As Form2
    Dim Form184 As Form2
    Dim Form185 As Form2
    Dim Form186 As Form2
    Dim Form187 As Form2
    Dim Form188 As Form2
    Dim Form189 As Form2
    Dim Form190 As Form2
    Dim Form191 As Form2
    Dim Form192 As Form2
    Dim Form193 As Form2
    Dim Form194 As Form2
    Dim Form195 As Form2
    Dim Form196 As Form2
    Dim Form197 As Form2
    Dim Form198 As Form2
    Dim Form199 As Form2
    ''' <summary>
    ''' A Form2 stored here stays referenced by Form1 for as long as the slot holds it, even after
    ''' its window is closed and disposed. The object can only be released once ShowSlot puts a new
    ''' Form2 in the slot or Form1 itself is no longer reachable.
    ''' </summary>
    Dim Form200 As Form2
    Dim Form201 As Form2
    Dim Form202 As Form2
    Dim Form203 As Form2
    Dim Form204 As Form2
    Dim Form205 As Form2
    Dim Form206 As Form2
    Dim Form207 As Form2
    Dim Form208 As Form2
    Dim Form209 As Form2
    Dim Form210 As Form2
    Dim Form211 As Form2
    Dim Form212 As Form2
    Dim Form213 As Form2
    Dim Form214 As Form2
    Dim Form215 As Form2
    Dim Form216 As Form2
    Dim Form217 As Form2
    Dim Form218 As Form2
    Dim Form219 As Form2
    Dim Form220 As Form2
    Dim Form221 As Form2
    Dim Form222 As Form2
    Dim Form223 As Form2
    Dim Form224 As Form2
    Dim Form225 As Form2
    Dim Form226 As Form2
    Dim Form227 As Form2
    Dim Form228 As Form2
    Dim Form229 As Form2
    Dim Form230 As Form2
    Dim Form231 As Form2
    Dim Form232 As Form2
    Dim Form233 As Form2
    Dim Form234 As Form2
    Dim Form235 As Form2
    Dim Form236 As Form2
    Dim Form237 As Form2
    Dim Form238 As Form2
    Dim Form239 As Form2
    Dim Form240 As Form2
    Dim Form241 As Form2
    Dim Form242 As Form2
    Dim Form243 As Form2
    Dim Form244 As Form2
    Dim Form245 As Form2
    Dim Form246 As Form2
    Dim Form247 As Form2
    Dim Form248 As Form2
    Dim Form249 As Form2
    ''' <summary>
    ''' Only closing disposes a window. One that is just hidden, for example through Hide or Visible
    ''' = False, stays undisposed, so ShowSlot keeps it. It then reappears with whatever state it
    ''' had rather than as a fresh Form2.
    ''' </summary>
    Dim Form250 As Form2
    Dim Form251 As Form2
    Dim Form252 As Form2
    Dim Form253 As Form2
    Dim Form254 As Form2
    Dim Form255 As Form2
    Dim Form256 As Form2
    Dim Form257 As Form2
    Dim Form258 As Form2
    Dim Form259 As Form2
    Dim Form260 As Form2
    Dim Form261 As Form2
    Dim Form262 As Form2
    Dim Form263 As Form2
    Dim Form264 As Form2
    Dim Form265 As Form2
    Dim Form266 As Form2
    Dim Form267 As Form2
    Dim Form268 As Form2
    Dim Form269 As Form2
    Dim Form270 As Form2
    Dim Form271 As Form2
    Dim Form272 As Form2
    Dim Form273 As Form2
    Dim Form274 As Form2
    Dim Form275 As Form2
    Dim Form276 As Form2
    Dim Form277 As Form2
    Dim Form278 As Form2
    Dim Form279 As Form2
    Dim Form280 As Form2
    Dim Form281 As Form2
    Dim Form282 As Form2
    Dim Form283 As Form2
    Dim Form284 As Form2
    Dim Form285 As Form2
    Dim Form286 As Form2
    Dim Form287 As Form2
    Dim Form288 As Form2
    Dim Form289 As Form2
    Dim Form290 As Form2
    Dim Form291 As Form2
    Dim Form292 As Form2
    Dim Form293 As Form2
    Dim Form294 As Form2
    Dim Form295 As Form2
    Dim Form296 As Form2
    Dim Form297 As Form2
    Dim Form298 As Form2
    Dim Form299 As Form2
    Dim Form300 As Form2
    Dim Form301 As Form2
    Dim Form302 As Form2
    Dim Form303 As Form2
    Dim Form304 As Form2
    Dim Form305 As Form2
    Dim Form306 As Form2
    Dim Form307 As Form2
    Dim Form308 As Form2
    Dim Form309 As Form2
    Dim Form310 As Form2
    Dim Form311 As Form2
    Dim Form312 As Form2
    Dim Form313 As Form2
    Dim Form314 As Form2
    Dim Form315 As Form2
    Dim Form316 As Form2
    Dim Form317 As Form2
    Dim Form318 As Form2
    Dim Form319 As Form2
    Dim Form320 As Form2
    Dim Form321 As Form2
    Dim Form322 As Form2
    Dim Form323 As Form2
    Dim Form324 As Form2
    Dim Form325 As Form2
    Dim Form326 As Form2
    Dim Form327 As Form2
    Dim Form328 As Form2
    Dim Form329 As Form2
    Dim Form330 As Form2
    Dim Form331 As Form2
    Dim Form332 As Form2
    ''' <summary>
    ''' These fields belong to each Form1 instance. A second Form1 would get its own 998 slots and
    ''' its own pair of generators, so neither form ever reuses or moves the other's windows.
    ''' </summary>
    Dim Form333 As Form2
    Dim Form334 As Form2
    Dim Form335 As Form2
    Dim Form336 As Form2
    Dim Form337 As Form2
    Dim Form338 As Form2
    Dim Form339 As Form2
    Dim Form340 As Form2
    Dim Form341 As Form2
    Dim Form342 As Form2
    Dim Form343 As Form2
    Dim Form344 As Form2
    Dim Form345 As Form2
    Dim Form346 As Form2
    Dim Form347 As Form2
    Dim Form348 As Form2
    Dim Form349 As Form2
    Dim Form350 As Form2
    Dim Form351 As Form2
    Dim Form352 As Form2
    Dim Form353 As Form2
    Dim Form354 As Form2
    Dim Form355 As Form2
    Dim Form356 As Form2
    Dim Form357 As Form2
    Dim Form358 As Form2
    Dim Form359 As Form2
    Dim Form360 As Form2
    Dim Form361 As Form2
    Dim Form362 As Form2
    Dim Form363 As Form2
    Dim Form364 As Form2
    Dim Form365 As Form2
    Dim Form366 As Form2
    Dim Form367 As Form2
    Dim Form368 As Form2
    Dim Form369 As Form2
    Dim Form370 As Form2
    Dim Form371 As Form2
    Dim Form372 As Form2
    Dim Form373 As Form2
    Dim Form374 As Form2
    Dim Form375 As Form2
    Dim Form376 As Form2
    Dim Form377 As Form2
    Dim Form378 As Form2
    Dim Form379 As Form2
    Dim Form380 As Form2
    Dim Form381 As Form2
    Dim Form382 As Form2
    Dim Form383 As Form2
    Dim Form384 As Form2
    Dim Form385 As Form2
    Dim Form386 As Form2
    Dim Form387 As Form2
    Dim Form388 As Form2
    Dim Form389 As Form2
    Dim Form390 As Form2
    Dim Form391 As Form2
    Dim Form392 As Form2
    Dim Form393 As Form2
    Dim Form394 As Form2
    Dim Form395 As Form2
    Dim Form396 As Form2
    Dim Form397 As Form2
    Dim Form398 As Form2
    Dim Form399 As Form2
    Dim Form400 As Form2
    Dim Form401 As Form2
    Dim Form402 As Form2
    Dim Form403 As Form2
    Dim Form404 As Form2
    Dim Form405 As Form2
    Dim Form406 As Form2
    Dim Form407 As Form2
    Dim Form408 As Form2
    Dim Form409 As Form2
    Dim Form410 As Form2
    Dim Form411 As Form2
    Dim Form412 As Form2
    Dim Form413 As Form2
    Dim Form414 As Form2
    Dim Form415 As Form2
    Dim Form416 As Form2
    Dim Form417 As Form2
    Dim Form418 As Form2
    Dim Form419 As Form2
    Dim Form420 As Form2
    Dim Form421 As Form2
    Dim Form422 As Form2
    Dim Form423 As Form2
    Dim Form424 As Form2
    Dim Form425 As Form2
    Dim Form426 As Form2
    Dim Form427 As Form2
    Dim Form428 As Form2
    Dim Form429 As Form2
    Dim Form430 As Form2
    Dim Form431 As Form2
    Dim Form432 As Form2
    Dim Form433 As Form2
    Dim Form434 As Form2
    Dim Form435 As Form2
    Dim Form436 As Form2
    Dim Form437 As Form2
    Dim Form438 As Form2
    Dim Form439 As Form2
    Dim Form440 As Form2
    Dim Form441 As Form2
    Dim Form442 As Form2
    Dim Form443 As Form2
    Dim Form444 As Form2
    Dim Form445 As Form2
    Dim Form446 As Form2
    Dim Form447 As Form2
    Dim Form448 As Form2
    Dim Form449 As Form2
    Dim Form450 As Form2
    Dim Form451 As Form2
    Dim Form452 As Form2
    Dim Form453 As Form2
    Dim Form454 As Form2
    Dim Form455 As Form2
    Dim Form456 As Form2
    Dim Form457 As Form2
    Dim Form458 As Form2
    Dim Form459 As Form2
    Dim Form460 As Form2
    Dim Form461 As Form2
    Dim Form462 As Form2
    Dim Form463 As Form2
    Dim Form464 As Form2
    Dim Form465 As Form2
    Dim Form466 As Form2
    Dim Form467 As Form2
    Dim Form468 As Form2
    Dim Form469 As Form2
    Dim Form470 As Form2
    Dim Form471 As Form2
    Dim Form472 As Form2
    Dim Form473 As Form2
    Dim Form474 As Form2
    Dim Form475 As Form2
    Dim Form476 As Form2
    Dim Form477 As Form2
    Dim Form478 As Form2
    Dim Form479 As Form2
    Dim Form480 As Form2
    Dim Form481 As Form2
    Dim Form482 As Form2
    Dim Form483 As Form2
    Dim Form484 As Form2
    Dim Form485 As Form2
    Dim Form486 As Form2
    Dim Form487 As Form2
    Dim Form488 As Form2
    Dim Form489 As Form2
    Dim Form490 As Form2
    Dim Form491 As Form2
    Dim Form492 As Form2
    Dim Form493 As Form2
    Dim Form494 As Form2
    Dim Form495 As Form2
    Dim Form496 As Form2
    Dim Form497 As Form2
    Dim Form498 As Form2
    Dim Form499 As Form2
    ''' <summary>
    ''' Form500 is slot 498. The 500 slots from Form501 to Form1000 come after it, which brings the
    ''' total to 498 + 500 = 998.
    ''' </summary>
    Dim Form500 As Form2
    Dim Form501 As Form2
    Dim Form502 As Form2
    Dim Form503 As Form2
    Dim Form504 As Form2
    Dim Form505 As Form2
    Dim Form506 As Form2
    Dim Form507 As Form2
    Dim Form508 As Form2
    Dim Form509 As Form2
    Dim Form510 As Form2
    Dim Form511 As Form2
    Dim Form512 As Form2
    Dim Form513 As Form2
    Dim Form514 As Form2
    Dim Form515 As Form2
    Dim Form516 As Form2
    Dim Form517 As Form2
    Dim Form518 As Form2
    Dim Form519 As Form2
    Dim Form520 As Form2
    Dim Form521 As Form2
    Dim Form522 As Form2
    Dim Form523 As Form2
    Dim Form524 As Form2
    Dim Form525 As Form2
    Dim Form526 As Form2
    Dim Form527 As Form2
    Dim Form528 As Form2
    Dim Form529 As Form2
    Dim Form530 As Form2
    Dim Form531 As Form2
    Dim Form532 As Form2
    Dim Form533 As Form2
    Dim Form534 As Form2
    Dim Form535 As Form2
    Dim Form536 As Form2
    Dim Form537 As Form2
    Dim Form538 As Form2
    Dim Form539 As Form2
    Dim Form540 As Form2
    Dim Form541 As Form2
    Dim Form542 As Form2
    Dim Form543 As Form2
    Dim Form544 As Form2
    Dim Form545 As Form2
    Dim Form546 As Form2
    Dim Form547 As Form2
    Dim Form548 As Form2
    Dim Form549 As Form2
    Dim Form550 As Form2
    Dim Form551 As Form2
    Dim Form552 As Form2
    Dim Form553 As Form2
    Dim Form554 As Form2
    Dim Form555 As Form2
    Dim Form556 As Form2
    Dim Form557 As Form2
    Dim Form558 As Form2
    Dim Form559 As Form2
    Dim Form560 As Form2
    Dim Form561 As Form2
    Dim Form562 As Form2
    Dim Form563 As Form2
    Dim Form564 As Form2
    Dim Form565 As Form2
    Dim Form566 As Form2
    Dim Form567 As Form2
    Dim Form568 As Form2
    Dim Form569 As Form2
    Dim Form570 As Form2
    Dim Form571 As Form2
    Dim Form572 As Form2
    Dim Form573 As Form2
    Dim Form574 As Form2
    Dim Form575 As Form2
    Dim Form576 As Form2
    Dim Form577 As Form2
    Dim Form578 As Form2
    Dim Form579 As Form2
    Dim Form580 As Form2
    Dim Form581 As Form2
    Dim Form582 As Form2
    Dim Form583 As Form2
    Dim Form584 As Form2
    Dim Form585 As Form2
    Dim Form586 As Form2
    Dim Form587 As Form2
    Dim Form588 As Form2
    Dim Form589 As Form2
    Dim Form590 As Form2
    Dim Form591 As Form2
    Dim Form592 As Form2
    Dim Form593 As Form2
    Dim Form594 As Form2
    Dim Form595 As Form2
    Dim Form596 As Form2
    Dim Form597 As Form2
    Dim Form598 As Form2
    Dim Form599 As Form2
    Dim Form600 As Form2
    Dim Form601 As Form2
    Dim Form602 As Form2
    Dim Form603 As Form2
    Dim Form604 As Form2
    Dim Form605 As Form2
    Dim Form606 As Form2
    Dim Form607 As Form2
    Dim Form608 As Form2
    Dim Form609 As Form2
    Dim Form610 As Form2
    Dim Form611 As Form2
    Dim Form612 As Form2
    Dim Form613 As Form2
    Dim Form614 As Form2
    Dim Form615 As Form2
    Dim Form616 As Form2
    Dim Form617 As Form2
    Dim Form618 As Form2
    Dim Form619 As Form2
    Dim Form620 As Form2
    Dim Form621 As Form2
    Dim Form622 As Form2
    Dim Form623 As Form2
    Dim Form624 As Form2
    Dim Form625 As Form2
    Dim Form626 As Form2
    Dim Form627 As Form2
    Dim Form628 As Form2
    Dim Form629 As Form2
    Dim Form630 As Form2
    Dim Form631 As Form2
    Dim Form632 As Form2
    Dim Form633 As Form2
    Dim Form634 As Form2
    Dim Form635 As Form2
    Dim Form636 As Form2
    Dim Form637 As Form2
    Dim Form638 As Form2
    Dim Form639 As Form2
    Dim Form640 As Form2
    Dim Form641 As Form2
    Dim Form642 As Form2
    Dim Form643 As Form2
    Dim Form644 As Form2
    Dim Form645 As Form2
    Dim Form646 As Form2
    Dim Form647 As Form2
    Dim Form648 As Form2
    Dim Form649 As Form2
    Dim Form650 As Form2
    Dim Form651 As Form2
    Dim Form652 As Form2
    Dim Form653 As Form2
    Dim Form654 As Form2
    Dim Form655 As Form2
    Dim Form656 As Form2
    Dim Form657 As Form2
    Dim Form658 As Form2
    Dim Form659 As Form2
    Dim Form660 As Form2
    Dim Form661 As Form2
    Dim Form662 As Form2
    Dim Form663 As Form2
    Dim Form664 As Form2
    Dim Form665 As Form2
    ''' <summary>
    ''' With the windows kept in separate fields rather than a collection, nothing here counts how
    ''' many are open. Getting that number means testing every field for Nothing or IsDisposed, for
    ''' example 998 minus the slots that are Nothing or hold a closed window.
    ''' </summary>
    Dim Form666 As Form2
    Dim Form667 As Form2
    Dim Form668 As Form2
    Dim Form669 As Form2
    Dim Form670 As Form2
    Dim Form671 As Form2
    Dim Form672 As Form2
    Dim Form673 As Form2
    Dim Form674 As Form2
    Dim Form675 As Form2
    Dim Form676 As Form2
    Dim Form677 As Form2
    Dim Form678 As Form2
    Dim Form679 As Form2
    Dim Form680 As Form2
    Dim Form681 As Form2
    Dim Form682 As Form2
    Dim Form683 As Form2
    Dim Form684 As Form2
    Dim Form685 As Form2
    Dim Form686 As Form2
    Dim Form687 As Form2
    Dim Form688 As Form2
    Dim Form689 As Form2
    Dim Form690 As Form2
    Dim Form691 As Form2
    Dim Form692 As Form2
    Dim Form693 As Form2
    Dim Form694 As Form2
    Dim Form695 As Form2
    Dim Form696 As Form2
    Dim Form697 As Form2
    Dim Form698 As Form2
    Dim Form699 As Form2
    Dim Form700 As Form2
    Dim Form701 As Form2
    Dim Form702 As Form2
    Dim Form703 As Form2
    Dim Form704 As Form2
    Dim Form705 As Form2
    Dim Form706 As Form2
    Dim Form707 As Form2
    Dim Form708 As Form2
    Dim Form709 As Form2
    Dim Form710 As Form2
    Dim Form711 As Form2
    Dim Form712 As Form2
    Dim Form713 As Form2
    Dim Form714 As Form2
    Dim Form715 As Form2
    Dim Form716 As Form2
    Dim Form717 As Form2
    Dim Form718 As Form2
    Dim Form719 As Form2
    Dim Form720 As Form2
    Dim Form721 As Form2
    Dim Form722 As Form2
    Dim Form723 As Form2
    Dim Form724 As Form2
    Dim Form725 As Form2
    Dim Form726 As Form2
    Dim Form727 As Form2
    Dim Form728 As Form2
    Dim Form729 As Form2
    Dim Form730 As Form2
    Dim Form731 As Form2
    Dim Form732 As Form2
    Dim Form733 As Form2
    Dim Form734 As Form2
    Dim Form735 As Form2
    Dim Form736 As Form2
    Dim Form737 As Form2
    Dim Form738 As Form2
    Dim Form739 As Form2
    Dim Form740 As Form2
    Dim Form741 As Form2
    Dim Form742 As Form2
    Dim Form743 As Form2
    Dim Form744 As Form2
    Dim Form745 As Form2
    Dim Form746 As Form2
    Dim Form747 As Form2
    Dim Form748 As Form2
    Dim Form749 As Form2
    ''' <summary>
    ''' The slots are plain fields, not WithEvents, so no Handles clause can attach to events of
    ''' these windows. Reacting to one of them, such as its FormClosed event, would need AddHandler
    ''' on the instance after ShowSlot creates it.
    ''' </summary>
    Dim Form750 As Form2
    Dim Form751 As Form2
    Dim Form752 As Form2
    Dim Form753 As Form2
    Dim Form754 As Form2
    Dim Form755 As Form2
    Dim Form756 As Form2
    Dim Form757 As Form2
    Dim Form758 As Form2
    Dim Form759 As Form2
    Dim Form760 As Form2
    Dim Form761 As Form2
    Dim Form762 As Form2
    Dim Form763 As Form2
    Dim Form764 As Form2
    Dim Form765 As Form2
    Dim Form766 As Form2
    Dim Form767 As Form2
    Dim Form768 As Form2
    Dim Form769 As Form2
    Dim Form770 As Form2
    Dim Form771 As Form2
    Dim Form772 As Form2
    Dim Form773 As Form2
    Dim Form774 As Form2
    Dim Form775 As Form2
    Dim Form776 As Form2
    Dim Form777 As Form2
    Dim Form778 As Form2
    Dim Form779 As Form2
    Dim Form780 As Form2
    Dim Form781 As Form2
    Dim Form782 As Form2
    Dim Form783 As Form2
    Dim Form784 As Form2
    Dim Form785 As Form2
    Dim Form786 As Form2
    Dim Form787 As Form2
    Dim Form788 As Form2
    Dim Form789 As Form2
    Dim Form790 As Form2
    Dim Form791 As Form2
    Dim Form792 As Form2
    Dim Form793 As Form2
    Dim Form794 As Form2
    Dim Form795 As Form2
    Dim Form796 As Form2
    Dim Form797 As Form2
    Dim Form798 As Form2
    Dim Form799 As Form2
    Dim Form800 As Form2
    Dim Form801 As Form2
    Dim Form802 As Form2
    Dim Form803 As Form2
    Dim Form804 As Form2
    Dim Form805 As Form2
    Dim Form806 As Form2
    Dim Form807 As Form2
    Dim Form808 As Form2
    Dim Form809 As Form2
    Dim Form810 As Form2
    Dim Form811 As Form2
    Dim Form812 As Form2
    Dim Form813 As Form2
    Dim Form814 As Form2
    Dim Form815 As Form2
    Dim Form816 As Form2
    Dim Form817 As Form2
    Dim Form818 As Form2
    Dim Form819 As Form2
    Dim Form820 As Form2
    Dim Form821 As Form2
    Dim Form822 As Form2
    Dim Form823 As Form2
    Dim Form824 As Form2
    Dim Form825 As Form2
    Dim Form826 As Form2
    Dim Form827 As Form2
    Dim Form828 As Form2
    Dim Form829 As Form2
    Dim Form830 As Form2
    Dim Form831 As Form2
    Dim Form832 As Form2
    Dim Form833 As Form2
    Dim Form834 As Form2
    Dim Form835 As Form2
    Dim Form836 As Form2
    Dim Form837 As Form2
    Dim Form838 As Form2
    Dim Form839 As Form2
    Dim Form840 As Form2
    Dim Form841 As Form2
    Dim Form842 As Form2
    Dim Form843 As Form2
    Dim Form844 As Form2
    Dim Form845 As Form2
    Dim Form846 As Form2
    Dim Form847 As Form2
    Dim Form848 As Form2
    Dim Form849 As Form2
    Dim Form850 As Form2
    Dim Form851 As Form2
    Dim Form852 As Form2
    Dim Form853 As Form2
    Dim Form854 As Form2
    Dim Form855 As Form2
    Dim Form856 As Form2
    Dim Form857 As Form2
    Dim Form858 As Form2
    Dim Form859 As Form2
    Dim Form860 As Form2
    Dim Form861 As Form2
    Dim Form862 As Form2
    Dim Form863 As Form2
    Dim Form864 As Form2
    Dim Form865 As Form2
    Dim Form866 As Form2
    Dim Form867 As Form2
    Dim Form868 As Form2
    Dim Form869 As Form2
    Dim Form870 As Form2
    Dim Form871 As Form2
    Dim Form872 As Form2
    Dim Form873 As Form2
    Dim Form874 As Form2
    Dim Form875 As Form2
    Dim Form876 As Form2
    Dim Form877 As Form2
    Dim Form878 As Form2
    Dim Form879 As Form2
    Dim Form880 As Form2
    Dim Form881 As Form2
    Dim Form882 As Form2
    Dim Form883 As Form2
    Dim Form884 As Form2
    Dim Form885 As Form2
    Dim Form886 As Form2
    Dim Form887 As Form2
    Dim Form888 As Form2
    Dim Form889 As Form2
    Dim Form890 As Form2
    Dim Form891 As Form2
    Dim Form892 As Form2
    Dim Form893 As Form2
    Dim Form894 As Form2
    Dim Form895 As Form2
    Dim Form896 As Form2
    Dim Form897 As Form2
    Dim Form898 As Form2
    Dim Form899 As Form2
    ''' <summary>
    ''' Form900 is slot 898. On the first click, every window in a lower slot has already been built
    ''' and shown when its call runs, since each ShowSlot returns only after Show has returned.
    ''' </summary>
    Dim Form900 As Form2
    Dim Form901 As Form2
    Dim Form902 As Form2
    Dim Form903 As Form2
    Dim Form904 As Form2
    Dim Form905 As Form2
    Dim Form906 As Form2
    Dim Form907 As Form2
    Dim Form908 As Form2
    Dim Form909 As Form2
    Dim Form910 As Form2
    Dim Form911 As Form2
    Dim Form912 As Form2
    Dim Form913 As Form2
    Dim Form914 As Form2
    Dim Form915 As Form2
    Dim Form916 As Form2
    Dim Form917 As Form2
    Dim Form918 As Form2
    Dim Form919 As Form2
    Dim Form920 As Form2
    Dim Form921 As Form2
    Dim Form922 As Form2
    Dim Form923 As Form2
    Dim Form924 As Form2
    Dim Form925 As Form2
    Dim Form926 As Form2
    Dim Form927 As Form2
    Dim Form928 As Form2
    Dim Form929 As Form2
    Dim Form930 As Form2
    Dim Form931 As Form2
    Dim Form932 As Form2
    Dim Form933 As Form2
    Dim Form934 As Form2
    Dim Form935 As Form2
    Dim Form936 As Form2
    Dim Form937 As Form2
    Dim Form938 As Form2
    Dim Form939 As Form2
    Dim Form940 As Form2
    Dim Form941 As Form2
    Dim Form942 As Form2
    Dim Form943 As Form2
    Dim Form944 As Form2
    Dim Form945 As Form2
    Dim Form946 As Form2
    Dim Form947 As Form2
    Dim Form948 As Form2
    Dim Form949 As Form2
    Dim Form950 As Form2
    Dim Form951 As Form2
    Dim Form952 As Form2
    Dim Form953 As Form2
    Dim Form954 As Form2
    Dim Form955 As Form2
    Dim Form956 As Form2
    Dim Form957 As Form2
    Dim Form958 As Form2
    Dim Form959 As Form2
    Dim Form960 As Form2
    Dim Form961 As Form2
    Dim Form962 As Form2
    Dim Form963 As Form2
    Dim Form964 As Form2
    Dim Form965 As Form2
    Dim Form966 As Form2
    Dim Form967 As Form2
    Dim Form968 As Form2
    Dim Form969 As Form2
    Dim Form970 As Form2
    Dim Form971 As Form2
    Dim Form972 As Form2
    Dim Form973 As Form2
    Dim Form974 As Form2
    Dim Form975 As Form2
    Dim Form976 As Form2
    Dim Form977 As Form2
    Dim Form978 As Form2
    Dim Form979 As Form2
    Dim Form980 As Form2
    Dim Form981 As Form2
    Dim Form982 As Form2
    Dim Form983 As Form2
    Dim Form984 As Form2
    Dim Form985 As Form2
    Dim Form986 As Form2
    Dim Form987 As Form2
    Dim Form988 As Form2
    Dim Form989 As Form2
    Dim Form990 As Form2
    Dim Form991 As Form2
    Dim Form992 As Form2
    Dim Form993 As Form2
    Dim Form994 As Form2
    Dim Form995 As Form2
    Dim Form996 As Form2
    Dim Form997 As Form2
    Dim Form998 As Form2
    ''' <summary>
    ''' Adding a Form1001 slot needs both a field declared after Form1000 and a ShowSlot call after
    ''' the last one in btnSwitch_Click. That raises the count to 1001 - 3 + 1 = 999.
    ''' </summary>
    Dim Form999 As Form2
    ''' <summary>
    ''' This is the last slot. The count of 998 holds only while numbering starts at Form3 and ends
    ''' here.
    ''' </summary>
    Dim Form1000 As Form2

    ''' <summary>
    ''' This holds no container until something assigns it. Any code that disposes through it must
    ''' allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents turns this field into a property. Every method with a Handles btnSwitch clause is
    ''' attached when the field is assigned. Reassigning it detaches those handlers from the old
    ''' button and attaches them to the new one. Setting it to Nothing leaves them attached to no
    ''' button. Friend makes the button reachable from anywhere in the assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents btnSwitch As Button

    ''' <summary>
    ''' The controls exist only after InitializeComponent returns. Before the call, btnSwitch is
    ''' Nothing, so any code added to this constructor that touches it must come after the call. The
    ''' field initializers for genRand and genRand2 have already run by the time this body starts.
    ''' InitializeComponent is rewritten by the Windows Forms designer, so setup code added by hand
    ''' belongs here, after the call, not inside that method.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows a Form2 window for every slot, Form3 to Form1000, each at a random place on the screen.
    ''' </summary>
    Private Sub btnSwitch_Click(sender As Object, e As EventArgs) Handles btnSwitch.Click
        ' The calls run one after another on the UI thread within a single Click event and never
        ' yield, so Form1 handles no other input until the last one returns. Each call fills its
        ' slot if needed and then moves and shows that window. On a later click, only closed
        ' windows are rebuilt and every other one is relocated.
        ShowSlot(Form3)
        ' Each call draws one value from genRand and one from genRand2, so one full click advances
        ' each generator by 998 draws. A second click therefore places windows from later values
        ' in both sequences, not from the values the first click used.
        ShowSlot(Form4)
        ShowSlot(Form5)
        ShowSlot(Form6)
        ShowSlot(Form7)
        ShowSlot(Form8)
        ShowSlot(Form9)
        ' Show activates each window as it appears, so each newly shown slot takes the focus from
        ' the one before. On the first click, windows from later slots open in front of those from
        ' earlier ones.
        ShowSlot(Form10)
        ShowSlot(Form11)
        ShowSlot(Form12)
        ShowSlot(Form13)
        ShowSlot(Form14)
        ShowSlot(Form15)
        ShowSlot(Form16)
        ShowSlot(Form17)
        ShowSlot(Form18)
        ShowSlot(Form19)
        ' If any ShowSlot call throws, the handler stops right there. For example, a window two
        ' pixels wider than the working area leads to Next(-1) and an ArgumentOutOfRangeException.
        ' Windows for the earlier slots are already built and shown by then, and later slots are
        ' left untouched until the next click.
        ShowSlot(Form20)
        ShowSlot(Form21)
        ShowSlot(Form22)
        ShowSlot(Form23)
        ShowSlot(Form24)
        ShowSlot(Form25)
        ShowSlot(Form26)
        ShowSlot(Form27)
        ShowSlot(Form28)
        ShowSlot(Form29)
        ShowSlot(Form30)
        ShowSlot(Form31)
        ShowSlot(Form32)
        ShowSlot(Form33)
        ShowSlot(Form34)
        ShowSlot(Form35)
        ShowSlot(Form36)
        ShowSlot(Form37)
        ShowSlot(Form38)
        ShowSlot(Form39)
        ShowSlot(Form40)
        ShowSlot(Form41)
        ShowSlot(Form42)
        ShowSlot(Form43)
        ShowSlot(Form44)
        ShowSlot(Form45)
        ShowSlot(Form46)
        ShowSlot(Form47)
        ShowSlot(Form48)
        ShowSlot(Form49)
        ShowSlot(Form50)
        ShowSlot(Form51)
        ShowSlot(Form52)
        ShowSlot(Form53)
        ShowSlot(Form54)
        ShowSlot(Form55)
        ShowSlot(Form56)
        ShowSlot(Form57)
        ShowSlot(Form58)
        ShowSlot(Form59)
        ShowSlot(Form60)
        ShowSlot(Form61)
        ShowSlot(Form62)
        ShowSlot(Form63)
        ShowSlot(Form64)
        ShowSlot(Form65)
        ShowSlot(Form66)
        ShowSlot(Form67)
        ShowSlot(Form68)
        ShowSlot(Form69)
        ShowSlot(Form70)
        ShowSlot(Form71)
        ShowSlot(Form72)
        ShowSlot(Form73)
        ShowSlot(Form74)
        ShowSlot(Form75)
        ShowSlot(Form76)
        ShowSlot(Form77)
        ShowSlot(Form78)
        ShowSlot(Form79)
        ShowSlot(Form80)
        ShowSlot(Form81)
        ShowSlot(Form82)
        ShowSlot(Form83)
        ShowSlot(Form84)
        ShowSlot(Form85)
        ShowSlot(Form86)
        ShowSlot(Form87)
        ShowSlot(Form88)
        ShowSlot(Form89)
        ShowSlot(Form90)
        ShowSlot(Form91)
        ShowSlot(Form92)
        ShowSlot(Form93)
        ShowSlot(Form94)
        ShowSlot(Form95)
        ShowSlot(Form96)
        ShowSlot(Form97)
        ShowSlot(Form98)
        ShowSlot(Form99)
        ' Suppose the user has closed the windows of Form100 and Form200 since the last click. The
        ' next click builds two new Form2 instances, here and at Form200's call, and simply moves
        ' the other 996 windows to new random points.
        ShowSlot(Form100)
        ShowSlot(Form101)
        ShowSlot(Form102)
        ShowSlot(Form103)
        ShowSlot(Form104)
        ShowSlot(Form105)
        ShowSlot(Form106)
        ShowSlot(Form107)
        ShowSlot(Form108)
        ShowSlot(Form109)
        ShowSlot(Form110)
        ShowSlot(Form111)
        ShowSlot(Form112)
        ShowSlot(Form113)
        ShowSlot(Form114)
        ShowSlot(Form115)
        ShowSlot(Form116)
        ShowSlot(Form117)
        ShowSlot(Form118)
        ShowSlot(Form119)
        ShowSlot(Form120)
        ShowSlot(Form121)
        ShowSlot(Form122)
        ShowSlot(Form123)
        ShowSlot(Form124)
        ShowSlot(Form125)
        ShowSlot(Form126)
        ShowSlot(Form127)
        ShowSlot(Form128)
        ShowSlot(Form129)
        ShowSlot(Form130)
        ShowSlot(Form131)
        ShowSlot(Form132)
        ShowSlot(Form133)
        ShowSlot(Form134)
        ShowSlot(Form135)
        ShowSlot(Form136)
        ShowSlot(Form137)
        ShowSlot(Form138)
        ShowSlot(Form139)
        ShowSlot(Form140)
        ShowSlot(Form141)
        ShowSlot(Form142)
        ShowSlot(Form143)
        ShowSlot(Form144)
        ShowSlot(Form145)
        ShowSlot(Form146)
        ShowSlot(Form147)
        ShowSlot(Form148)
        ShowSlot(Form149)
        ShowSlot(Form150)
        ShowSlot(Form151)
        ShowSlot(Form152)
        ShowSlot(Form153)
        ShowSlot(Form154)
        ShowSlot(Form155)
        ShowSlot(Form156)
        ShowSlot(Form157)
        ShowSlot(Form158)
        ShowSlot(Form159)
        ShowSlot(Form160)
        ShowSlot(Form161)
        ShowSlot(Form162)
        ShowSlot(Form163)
        ShowSlot(Form164)
        ShowSlot(Form165)
        ShowSlot(Form166)
        ShowSlot(Form167)
        ShowSlot(Form168)
        ShowSlot(Form169)
        ShowSlot(Form170)
        ShowSlot(Form171)
        ShowSlot(Form172)
        ShowSlot(Form173)
        ShowSlot(Form174)
        ShowSlot(Form175)
        ShowSlot(Form176)
        ShowSlot(Form177)
        ShowSlot(Form178)
        ShowSlot(Form179)
        ShowSlot(Form180)
        ShowSlot(Form181)
        ShowSlot(Form182)
        ShowSlot(Form183)
        ShowSlot(Form184)
        ShowSlot(Form185)
        ShowSlot(Form186)
        ShowSlot(Form187)
        ShowSlot(Form188)
        ShowSlot(Form189)
        ShowSlot(Form190)
        ShowSlot(Form191)
        ShowSlot(Form192)
        ShowSlot(Form193)
        ShowSlot(Form194)
        ShowSlot(Form195)
        ShowSlot(Form196)
        ShowSlot(Form197)
        ShowSlot(Form198)
        ShowSlot(Form199)
        ' Every call goes through the same ShowSlot, so a change there to the reuse test or the
        ' placement rule applies to all 998 slots at once. Treating a single slot differently
        ' needs its own code here in place of its ShowSlot call.
        ShowSlot(Form200)
        ShowSlot(Form201)
        ShowSlot(Form202)
        ShowSlot(Form203)
        ShowSlot(Form204)
        ShowSlot(Form205)
        ShowSlot(Form206)
        ShowSlot(Form207)
        ShowSlot(Form208)
        ShowSlot(Form209)
        ShowSlot(Form210)
        ShowSlot(Form211)
        ShowSlot(Form212)
        ShowSlot(Form213)
        ShowSlot(Form214)
        ShowSlot(Form215)
        ShowSlot(Form216)
        ShowSlot(Form217)
        ShowSlot(Form218)
        ShowSlot(Form219)
        ShowSlot(Form220)
        ShowSlot(Form221)
        ShowSlot(Form222)
        ShowSlot(Form223)
        ShowSlot(Form224)
        ShowSlot(Form225)
        ShowSlot(Form226)
        ShowSlot(Form227)
        ShowSlot(Form228)
        ShowSlot(Form229)
        ShowSlot(Form230)
        ShowSlot(Form231)
        ShowSlot(Form232)
        ShowSlot(Form233)
        ShowSlot(Form234)
        ShowSlot(Form235)
        ShowSlot(Form236)
        ShowSlot(Form237)
        ShowSlot(Form238)
        ShowSlot(Form239)
        ShowSlot(Form240)
        ShowSlot(Form241)
        ShowSlot(Form242)
        ShowSlot(Form243)
        ShowSlot(Form244)
        ShowSlot(Form245)
        ShowSlot(Form246)
        ShowSlot(Form247)
        ShowSlot(Form248)
        ShowSlot(Form249)
        ' Where a window lands depends only on its own two draws, not on where earlier windows
        ' went. Windows can overlap or cover each other completely. Form250's window is the 248th
        ' placed on each click.
        ShowSlot(Form250)
        ShowSlot(Form251)
        ShowSlot(Form252)
        ShowSlot(Form253)
        ShowSlot(Form254)
        ShowSlot(Form255)
        ShowSlot(Form256)
        ShowSlot(Form257)
        ShowSlot(Form258)
        ShowSlot(Form259)
        ShowSlot(Form260)
        ShowSlot(Form261)
        ShowSlot(Form262)
        ShowSlot(Form263)
        ShowSlot(Form264)
        ShowSlot(Form265)
        ShowSlot(Form266)
        ShowSlot(Form267)
        ShowSlot(Form268)
        ShowSlot(Form269)
        ShowSlot(Form270)
        ShowSlot(Form271)
        ShowSlot(Form272)
        ShowSlot(Form273)
        ShowSlot(Form274)
        ShowSlot(Form275)
        ShowSlot(Form276)
        ShowSlot(Form277)
        ShowSlot(Form278)
        ShowSlot(Form279)
        ShowSlot(Form280)
        ShowSlot(Form281)
        ShowSlot(Form282)
        ShowSlot(Form283)
        ShowSlot(Form284)
        ShowSlot(Form285)
        ShowSlot(Form286)
        ShowSlot(Form287)
        ShowSlot(Form288)
        ShowSlot(Form289)
        ShowSlot(Form290)
        ShowSlot(Form291)
        ShowSlot(Form292)
        ShowSlot(Form293)
        ShowSlot(Form294)
        ShowSlot(Form295)
        ShowSlot(Form296)
        ShowSlot(Form297)
        ShowSlot(Form298)
        ShowSlot(Form299)
        ShowSlot(Form300)
        ShowSlot(Form301)
        ShowSlot(Form302)
        ShowSlot(Form303)
        ShowSlot(Form304)
        ShowSlot(Form305)
        ShowSlot(Form306)
        ShowSlot(Form307)
        ShowSlot(Form308)
        ShowSlot(Form309)
        ShowSlot(Form310)
        ShowSlot(Form311)
        ShowSlot(Form312)
        ShowSlot(Form313)
        ShowSlot(Form314)
        ShowSlot(Form315)
        ShowSlot(Form316)
        ShowSlot(Form317)
        ShowSlot(Form318)
        ShowSlot(Form319)
        ShowSlot(Form320)
        ShowSlot(Form321)
        ShowSlot(Form322)
        ShowSlot(Form323)
        ShowSlot(Form324)
        ShowSlot(Form325)
        ShowSlot(Form326)
        ShowSlot(Form327)
        ShowSlot(Form328)
        ShowSlot(Form329)
        ShowSlot(Form330)
        ShowSlot(Form331)
        ShowSlot(Form332)
        ShowSlot(Form333)
        ShowSlot(Form334)
        ShowSlot(Form335)
        ShowSlot(Form336)
        ShowSlot(Form337)
        ShowSlot(Form338)
        ShowSlot(Form339)
        ShowSlot(Form340)
        ShowSlot(Form341)
        ShowSlot(Form342)
        ShowSlot(Form343)
        ShowSlot(Form344)
        ShowSlot(Form345)
        ShowSlot(Form346)
        ShowSlot(Form347)
        ShowSlot(Form348)
        ShowSlot(Form349)
        ShowSlot(Form350)
        ShowSlot(Form351)
        ShowSlot(Form352)
        ShowSlot(Form353)
        ShowSlot(Form354)
        ShowSlot(Form355)
        ShowSlot(Form356)
        ShowSlot(Form357)
        ShowSlot(Form358)
        ShowSlot(Form359)
        ShowSlot(Form360)
        ShowSlot(Form361)
        ShowSlot(Form362)
        ShowSlot(Form363)
        ShowSlot(Form364)
        ShowSlot(Form365)
        ShowSlot(Form366)
        ShowSlot(Form367)
        ShowSlot(Form368)
        ShowSlot(Form369)
        ShowSlot(Form370)
        ShowSlot(Form371)
        ShowSlot(Form372)
        ShowSlot(Form373)
        ShowSlot(Form374)
        ShowSlot(Form375)
        ShowSlot(Form376)
        ShowSlot(Form377)
        ShowSlot(Form378)
        ShowSlot(Form379)
        ShowSlot(Form380)
        ShowSlot(Form381)
        ShowSlot(Form382)
        ShowSlot(Form383)
        ShowSlot(Form384)
        ShowSlot(Form385)
        ShowSlot(Form386)
        ShowSlot(Form387)
        ShowSlot(Form388)
        ShowSlot(Form389)
        ShowSlot(Form390)
        ShowSlot(Form391)
        ShowSlot(Form392)
        ShowSlot(Form393)
        ShowSlot(Form394)
        ShowSlot(Form395)
        ShowSlot(Form396)
        ShowSlot(Form397)
        ShowSlot(Form398)
        ShowSlot(Form399)
        ShowSlot(Form400)
        ShowSlot(Form401)
        ShowSlot(Form402)
        ShowSlot(Form403)
        ShowSlot(Form404)
        ShowSlot(Form405)
        ShowSlot(Form406)
        ShowSlot(Form407)
        ShowSlot(Form408)
        ShowSlot(Form409)
        ShowSlot(Form410)
        ShowSlot(Form411)
        ShowSlot(Form412)
        ShowSlot(Form413)
        ShowSlot(Form414)
        ShowSlot(Form415)
        ShowSlot(Form416)
        ShowSlot(Form417)
        ShowSlot(Form418)
        ShowSlot(Form419)
        ShowSlot(Form420)
        ShowSlot(Form421)
        ShowSlot(Form422)
        ShowSlot(Form423)
        ShowSlot(Form424)
        ShowSlot(Form425)
        ShowSlot(Form426)
        ShowSlot(Form427)
        ShowSlot(Form428)
        ShowSlot(Form429)
        ShowSlot(Form430)
        ShowSlot(Form431)
        ShowSlot(Form432)
        ShowSlot(Form433)
        ShowSlot(Form434)
        ShowSlot(Form435)
        ShowSlot(Form436)
        ShowSlot(Form437)
        ShowSlot(Form438)
        ShowSlot(Form439)
        ShowSlot(Form440)
        ShowSlot(Form441)
        ShowSlot(Form442)
        ShowSlot(Form443)
        ShowSlot(Form444)
        ShowSlot(Form445)
        ShowSlot(Form446)
        ShowSlot(Form447)
        ShowSlot(Form448)
        ShowSlot(Form449)
        ShowSlot(Form450)
        ShowSlot(Form451)
        ShowSlot(Form452)
        ShowSlot(Form453)
        ShowSlot(Form454)
        ShowSlot(Form455)
        ShowSlot(Form456)
        ShowSlot(Form457)
        ShowSlot(Form458)
        ShowSlot(Form459)
        ShowSlot(Form460)
        ShowSlot(Form461)
        ShowSlot(Form462)
        ShowSlot(Form463)
        ShowSlot(Form464)
        ShowSlot(Form465)
        ShowSlot(Form466)
        ShowSlot(Form467)
        ShowSlot(Form468)
        ShowSlot(Form469)
        ShowSlot(Form470)
        ShowSlot(Form471)
        ShowSlot(Form472)
        ShowSlot(Form473)
        ShowSlot(Form474)
        ShowSlot(Form475)
        ShowSlot(Form476)
        ShowSlot(Form477)
        ShowSlot(Form478)
        ShowSlot(Form479)
        ShowSlot(Form480)
        ShowSlot(Form481)
        ShowSlot(Form482)
        ShowSlot(Form483)
        ShowSlot(Form484)
        ShowSlot(Form485)
        ShowSlot(Form486)
        ShowSlot(Form487)
        ShowSlot(Form488)
        ShowSlot(Form489)
        ShowSlot(Form490)
        ShowSlot(Form491)
        ShowSlot(Form492)
        ShowSlot(Form493)
        ShowSlot(Form494)
        ShowSlot(Form495)
        ShowSlot(Form496)
        ShowSlot(Form497)
        ShowSlot(Form498)
        ShowSlot(Form499)
        ShowSlot(Form500)
        ' Form501 is the 499th call. Form3 to Form501 come to 499 calls and Form502 to Form1000 to
        ' 499 more, so this call is the midpoint of the 998.
        ShowSlot(Form501)
        ShowSlot(Form502)
        ShowSlot(Form503)
        ShowSlot(Form504)
        ShowSlot(Form505)
        ShowSlot(Form506)
        ShowSlot(Form507)
        ShowSlot(Form508)
        ShowSlot(Form509)
        ShowSlot(Form510)
        ShowSlot(Form511)
        ShowSlot(Form512)
        ShowSlot(Form513)
        ShowSlot(Form514)
        ShowSlot(Form515)
        ShowSlot(Form516)
        ShowSlot(Form517)
        ShowSlot(Form518)
        ShowSlot(Form519)
        ShowSlot(Form520)
        ShowSlot(Form521)
        ShowSlot(Form522)
        ShowSlot(Form523)
        ShowSlot(Form524)
        ShowSlot(Form525)
        ShowSlot(Form526)
        ShowSlot(Form527)
        ShowSlot(Form528)
        ShowSlot(Form529)
        ShowSlot(Form530)
        ShowSlot(Form531)
        ShowSlot(Form532)
        ShowSlot(Form533)
        ShowSlot(Form534)
        ShowSlot(Form535)
        ShowSlot(Form536)
        ShowSlot(Form537)
        ShowSlot(Form538)
        ShowSlot(Form539)
        ShowSlot(Form540)
        ShowSlot(Form541)
        ShowSlot(Form542)
        ShowSlot(Form543)
        ShowSlot(Form544)
        ShowSlot(Form545)
        ShowSlot(Form546)
        ShowSlot(Form547)
        ShowSlot(Form548)
        ShowSlot(Form549)
        ShowSlot(Form550)
        ShowSlot(Form551)
        ShowSlot(Form552)
        ShowSlot(Form553)
        ShowSlot(Form554)
        ShowSlot(Form555)
        ShowSlot(Form556)
        ShowSlot(Form557)
        ShowSlot(Form558)
        ShowSlot(Form559)
        ShowSlot(Form560)
        ShowSlot(Form561)
        ShowSlot(Form562)
        ShowSlot(Form563)
        ShowSlot(Form564)
        ShowSlot(Form565)
        ShowSlot(Form566)
        ShowSlot(Form567)
        ShowSlot(Form568)
        ShowSlot(Form569)
        ShowSlot(Form570)
        ShowSlot(Form571)
        ShowSlot(Form572)
        ShowSlot(Form573)
        ShowSlot(Form574)
        ShowSlot(Form575)
        ShowSlot(Form576)
        ShowSlot(Form577)
        ShowSlot(Form578)
        ShowSlot(Form579)
        ShowSlot(Form580)
        ShowSlot(Form581)
        ShowSlot(Form582)
        ShowSlot(Form583)
        ShowSlot(Form584)
        ShowSlot(Form585)
        ShowSlot(Form586)
        ShowSlot(Form587)
        ShowSlot(Form588)
        ShowSlot(Form589)
        ShowSlot(Form590)
        ShowSlot(Form591)
        ShowSlot(Form592)
        ShowSlot(Form593)
        ShowSlot(Form594)
        ShowSlot(Form595)
        ShowSlot(Form596)
        ShowSlot(Form597)
        ShowSlot(Form598)
        ShowSlot(Form599)
        ShowSlot(Form600)
        ShowSlot(Form601)
        ShowSlot(Form602)
        ShowSlot(Form603)
        ShowSlot(Form604)
        ShowSlot(Form605)
        ShowSlot(Form606)
        ShowSlot(Form607)
        ShowSlot(Form608)
        ShowSlot(Form609)
        ShowSlot(Form610)
        ShowSlot(Form611)
        ShowSlot(Form612)
        ShowSlot(Form613)
        ShowSlot(Form614)
        ShowSlot(Form615)
        ShowSlot(Form616)
        ShowSlot(Form617)
        ShowSlot(Form618)
        ShowSlot(Form619)
        ShowSlot(Form620)
        ShowSlot(Form621)
        ShowSlot(Form622)
        ShowSlot(Form623)
        ShowSlot(Form624)
        ShowSlot(Form625)
        ShowSlot(Form626)
        ShowSlot(Form627)
        ShowSlot(Form628)
        ShowSlot(Form629)
        ShowSlot(Form630)
        ShowSlot(Form631)
        ShowSlot(Form632)
        ShowSlot(Form633)
        ShowSlot(Form634)
        ShowSlot(Form635)
        ShowSlot(Form636)
        ShowSlot(Form637)
        ShowSlot(Form638)
        ShowSlot(Form639)
        ShowSlot(Form640)
        ShowSlot(Form641)
        ShowSlot(Form642)
        ShowSlot(Form643)
        ShowSlot(Form644)
        ShowSlot(Form645)
        ShowSlot(Form646)
        ShowSlot(Form647)
        ShowSlot(Form648)
        ShowSlot(Form649)
        ShowSlot(Form650)
        ShowSlot(Form651)
        ShowSlot(Form652)
        ShowSlot(Form653)
        ShowSlot(Form654)
        ShowSlot(Form655)
        ShowSlot(Form656)
        ShowSlot(Form657)
        ShowSlot(Form658)
        ShowSlot(Form659)
        ShowSlot(Form660)
        ShowSlot(Form661)
        ShowSlot(Form662)
        ShowSlot(Form663)
        ShowSlot(Form664)
        ShowSlot(Form665)
        ShowSlot(Form666)
        ShowSlot(Form667)
        ShowSlot(Form668)
        ShowSlot(Form669)
        ShowSlot(Form670)
        ShowSlot(Form671)
        ShowSlot(Form672)
        ShowSlot(Form673)
        ShowSlot(Form674)
        ShowSlot(Form675)
        ShowSlot(Form676)
        ShowSlot(Form677)
        ShowSlot(Form678)
        ShowSlot(Form679)
        ShowSlot(Form680)
        ShowSlot(Form681)
        ShowSlot(Form682)
        ShowSlot(Form683)
        ShowSlot(Form684)
        ShowSlot(Form685)
        ShowSlot(Form686)
        ShowSlot(Form687)
        ShowSlot(Form688)
        ShowSlot(Form689)
        ShowSlot(Form690)
        ShowSlot(Form691)
        ShowSlot(Form692)
        ShowSlot(Form693)
        ShowSlot(Form694)
        ShowSlot(Form695)
        ShowSlot(Form696)
        ShowSlot(Form697)
        ShowSlot(Form698)
        ShowSlot(Form699)
        ShowSlot(Form700)
        ShowSlot(Form701)
        ShowSlot(Form702)
        ShowSlot(Form703)
        ShowSlot(Form704)
        ShowSlot(Form705)
        ShowSlot(Form706)
        ShowSlot(Form707)
        ShowSlot(Form708)
        ShowSlot(Form709)
        ShowSlot(Form710)
        ShowSlot(Form711)
        ShowSlot(Form712)
        ShowSlot(Form713)
        ShowSlot(Form714)
        ShowSlot(Form715)
        ShowSlot(Form716)
        ShowSlot(Form717)
        ShowSlot(Form718)
        ShowSlot(Form719)
        ShowSlot(Form720)
        ShowSlot(Form721)
        ShowSlot(Form722)
        ShowSlot(Form723)
        ShowSlot(Form724)
        ShowSlot(Form725)
        ShowSlot(Form726)
        ShowSlot(Form727)
        ShowSlot(Form728)
        ShowSlot(Form729)
        ShowSlot(Form730)
        ShowSlot(Form731)
        ShowSlot(Form732)
        ShowSlot(Form733)
        ShowSlot(Form734)
        ShowSlot(Form735)
        ShowSlot(Form736)
        ShowSlot(Form737)
        ShowSlot(Form738)
        ShowSlot(Form739)
        ShowSlot(Form740)
        ShowSlot(Form741)
        ShowSlot(Form742)
        ShowSlot(Form743)
        ShowSlot(Form744)
        ShowSlot(Form745)
        ShowSlot(Form746)
        ShowSlot(Form747)
        ShowSlot(Form748)
        ShowSlot(Form749)
        ' A first click that runs to the end leaves 998 new top-level windows open, all created
        ' inside this one handler. Counting Form1 itself, that makes 999 forms showing.
        ShowSlot(Form750)
        ShowSlot(Form751)
        ShowSlot(Form752)
        ShowSlot(Form753)
        ShowSlot(Form754)
        ShowSlot(Form755)
        ShowSlot(Form756)
        ShowSlot(Form757)
        ShowSlot(Form758)
        ShowSlot(Form759)
        ShowSlot(Form760)
        ShowSlot(Form761)
        ShowSlot(Form762)
        ShowSlot(Form763)
        ShowSlot(Form764)
        ShowSlot(Form765)
        ShowSlot(Form766)
        ShowSlot(Form767)
        ShowSlot(Form768)
        ShowSlot(Form769)
        ShowSlot(Form770)
        ShowSlot(Form771)
        ShowSlot(Form772)
        ShowSlot(Form773)
        ShowSlot(Form774)
        ShowSlot(Form775)
        ShowSlot(Form776)
        ShowSlot(Form777)
        ShowSlot(Form778)
        ShowSlot(Form779)
        ShowSlot(Form780)
        ShowSlot(Form781)
        ShowSlot(Form782)
        ShowSlot(Form783)
        ShowSlot(Form784)
        ShowSlot(Form785)
        ShowSlot(Form786)
        ShowSlot(Form787)
        ShowSlot(Form788)
        ShowSlot(Form789)
        ShowSlot(Form790)
        ShowSlot(Form791)
        ShowSlot(Form792)
        ShowSlot(Form793)
        ShowSlot(Form794)
        ShowSlot(Form795)
        ShowSlot(Form796)
        ShowSlot(Form797)
        ShowSlot(Form798)
        ShowSlot(Form799)
        ShowSlot(Form800)
        ShowSlot(Form801)
        ShowSlot(Form802)
        ShowSlot(Form803)
        ShowSlot(Form804)
        ShowSlot(Form805)
        ShowSlot(Form806)
        ShowSlot(Form807)
        ShowSlot(Form808)
        ShowSlot(Form809)
        ShowSlot(Form810)
        ShowSlot(Form811)
        ShowSlot(Form812)
        ShowSlot(Form813)
        ShowSlot(Form814)
        ShowSlot(Form815)
        ShowSlot(Form816)
        ShowSlot(Form817)
        ShowSlot(Form818)
        ShowSlot(Form819)
        ShowSlot(Form820)
        ShowSlot(Form821)
        ShowSlot(Form822)
        ShowSlot(Form823)
        ShowSlot(Form824)
        ShowSlot(Form825)
        ShowSlot(Form826)
        ShowSlot(Form827)
        ShowSlot(Form828)
        ShowSlot(Form829)
        ShowSlot(Form830)
        ShowSlot(Form831)
        ShowSlot(Form832)
        ShowSlot(Form833)
        ShowSlot(Form834)
        ShowSlot(Form835)
        ShowSlot(Form836)
        ShowSlot(Form837)
        ShowSlot(Form838)
        ShowSlot(Form839)
        ShowSlot(Form840)
        ShowSlot(Form841)
        ShowSlot(Form842)
        ShowSlot(Form843)
        ShowSlot(Form844)
        ShowSlot(Form845)
        ShowSlot(Form846)
        ShowSlot(Form847)
        ShowSlot(Form848)
        ShowSlot(Form849)
        ShowSlot(Form850)
        ShowSlot(Form851)
        ShowSlot(Form852)
        ShowSlot(Form853)
        ShowSlot(Form854)
        ShowSlot(Form855)
        ShowSlot(Form856)
        ShowSlot(Form857)
        ShowSlot(Form858)
        ShowSlot(Form859)
        ShowSlot(Form860)
        ShowSlot(Form861)
        ShowSlot(Form862)
        ShowSlot(Form863)
        ShowSlot(Form864)
        ShowSlot(Form865)
        ShowSlot(Form866)
        ShowSlot(Form867)
        ShowSlot(Form868)
        ShowSlot(Form869)
        ShowSlot(Form870)
        ShowSlot(Form871)
        ShowSlot(Form872)
        ShowSlot(Form873)
        ShowSlot(Form874)
        ShowSlot(Form875)
        ShowSlot(Form876)
        ShowSlot(Form877)
        ShowSlot(Form878)
        ShowSlot(Form879)
        ShowSlot(Form880)
        ShowSlot(Form881)
        ShowSlot(Form882)
        ShowSlot(Form883)
        ShowSlot(Form884)
        ShowSlot(Form885)
        ShowSlot(Form886)
        ShowSlot(Form887)
        ShowSlot(Form888)
        ShowSlot(Form889)
        ShowSlot(Form890)
        ShowSlot(Form891)
        ShowSlot(Form892)
        ShowSlot(Form893)
        ShowSlot(Form894)
        ShowSlot(Form895)
        ShowSlot(Form896)
        ShowSlot(Form897)
        ShowSlot(Form898)
        ShowSlot(Form899)
        ' The calls name the fields directly, so reordering them changes which generator draws
        ' each slot receives. That changes where each window lands but not which windows appear.
        ShowSlot(Form900)
        ShowSlot(Form901)
        ShowSlot(Form902)
        ShowSlot(Form903)
        ShowSlot(Form904)
        ShowSlot(Form905)
        ShowSlot(Form906)
        ShowSlot(Form907)
        ShowSlot(Form908)
        ShowSlot(Form909)
        ShowSlot(Form910)
        ShowSlot(Form911)
        ShowSlot(Form912)
        ShowSlot(Form913)
        ShowSlot(Form914)
        ShowSlot(Form915)
        ShowSlot(Form916)
        ShowSlot(Form917)
        ShowSlot(Form918)
        ShowSlot(Form919)
        ShowSlot(Form920)
        ShowSlot(Form921)
        ShowSlot(Form922)
        ShowSlot(Form923)
        ShowSlot(Form924)
        ShowSlot(Form925)
        ShowSlot(Form926)
        ShowSlot(Form927)
        ShowSlot(Form928)
        ShowSlot(Form929)
        ShowSlot(Form930)
        ShowSlot(Form931)
        ShowSlot(Form932)
        ShowSlot(Form933)
        ShowSlot(Form934)
        ShowSlot(Form935)
        ShowSlot(Form936)
        ShowSlot(Form937)
        ShowSlot(Form938)
        ShowSlot(Form939)
        ShowSlot(Form940)
        ShowSlot(Form941)
        ShowSlot(Form942)
        ShowSlot(Form943)
        ShowSlot(Form944)
        ShowSlot(Form945)
        ShowSlot(Form946)
        ShowSlot(Form947)
        ShowSlot(Form948)
        ShowSlot(Form949)
        ShowSlot(Form950)
        ShowSlot(Form951)
        ShowSlot(Form952)
        ShowSlot(Form953)
        ShowSlot(Form954)
        ShowSlot(Form955)
        ShowSlot(Form956)
        ShowSlot(Form957)
        ShowSlot(Form958)
        ShowSlot(Form959)
        ShowSlot(Form960)
        ShowSlot(Form961)
        ShowSlot(Form962)
        ShowSlot(Form963)
        ShowSlot(Form964)
        ShowSlot(Form965)
        ShowSlot(Form966)
        ShowSlot(Form967)
        ShowSlot(Form968)
        ShowSlot(Form969)
        ShowSlot(Form970)
        ShowSlot(Form971)
        ShowSlot(Form972)
        ShowSlot(Form973)
        ShowSlot(Form974)
        ShowSlot(Form975)
        ShowSlot(Form976)
        ShowSlot(Form977)
        ShowSlot(Form978)
        ShowSlot(Form979)
        ShowSlot(Form980)
        ShowSlot(Form981)
        ShowSlot(Form982)
        ShowSlot(Form983)
        ShowSlot(Form984)
        ShowSlot(Form985)
        ShowSlot(Form986)
        ShowSlot(Form987)
        ShowSlot(Form988)
        ShowSlot(Form989)
        ShowSlot(Form990)
        ShowSlot(Form991)
        ShowSlot(Form992)
        ShowSlot(Form993)
        ShowSlot(Form994)
        ShowSlot(Form995)
        ShowSlot(Form996)
        ShowSlot(Form997)
        ShowSlot(Form998)
        ShowSlot(Form999)
        ' This is the last call. When a first click completes, Form1000's window was the last one
        ' shown and activated, so it ends in front with the focus unless the user moves it.
        ShowSlot(Form1000)
    End Sub

    ''' <summary>
    ''' Puts a New Form2 in a slot that is Nothing or disposed, then shows the slot's window at a
    ''' random point of the working area where the whole window fits: X from genRand, Y from genRand2.
    ''' </summary>
    Private Sub ShowSlot(ByRef slot As Form2)
        ' OrElse stops at the first True, so IsDisposed is never read on a slot that is Nothing.
        ' With Or, both sides would run and a Nothing slot would throw NullReferenceException. A
        ' form that exists and is not disposed, visible or hidden, is kept, so a new Form2 is
        ' built only on the first click and for slots whose windows were closed. Because slot is
        ' ByRef, the assignment replaces the caller's field, and the old disposed object is no
        ' longer referenced from it.
        If slot Is Nothing OrElse slot.IsDisposed Then slot = New Form2
        ' WorkingArea is the primary screen's bounds without docked bars such as the taskbar, so
        ' windows never land under the taskbar or on another monitor. Its Left and Top need not be
        ' zero. With a 60-pixel taskbar docked on the left of a 1920-wide screen, Left is 60 and
        ' Width is 1860. The area is read anew on every call, so a change of taskbar or resolution
        ' during the click affects the slots that come after it.
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' A Form's StartPosition defaults to WindowsDefaultLocation, which lets Windows pick the
        ' place at first show and ignores a Location set beforehand. Manual makes the next
        ' statement's point stick. StartPosition matters only when a window is first shown, so for
        ' a slot reused while still open this setting changes nothing, and the Location assignment
        ' just moves the open window.
        slot.StartPosition = FormStartPosition.Manual
        ' Next(n) returns 0 to n - 1, so the + 1 lets the offset reach area width minus window
        ' width while keeping the whole window inside. With an area at (0, 0) of 1920 by 1040 and
        ' a 300 by 200 window, X is Next(1621), from 0 to 1620, and the right edge stays at or
        ' below 1920. Y is Next(841), from 0 to 840. A window exactly as wide as the area gives
        ' Next(1), always 0, and one pixel wider gives Next(0), also 0, so it overhangs.
        slot.Location = New Point(area.Left + genRand.Next(area.Width - slot.Width + 1),
                                  area.Top + genRand2.Next(area.Height - slot.Height + 1))
        ' Show is modeless and returns at once, and no owner is passed. Each window is therefore a
        ' separate top-level window that stays up when Form1 is minimized and that the user can
        ' close on its own. Calling Show on a window that is already visible leaves it visible at
        ' the point just set. A hidden one reappears there with the state it had before.
        slot.Show()
    End Sub

End Class

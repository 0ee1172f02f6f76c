Imports System.Windows
Imports System.Windows.Automation
Imports System.Windows.Controls
Imports System.Windows.Shapes

Partial Public Class MainWindow
    Inherits System.Windows.Window

    Friend WithEvents Path_357 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_121 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_358 As System.Windows.Shapes.Path
    Friend WithEvents Path_359 As System.Windows.Shapes.Path
    Friend WithEvents Path_360 As System.Windows.Shapes.Path
    Friend WithEvents Path_361 As System.Windows.Shapes.Path
    Friend WithEvents Path_370 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_127 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_373 As System.Windows.Shapes.Path
    Friend WithEvents Path_374 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_130 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_375 As System.Windows.Shapes.Path
    Friend WithEvents Path_376 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_133 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_377 As System.Windows.Shapes.Path
    Friend WithEvents Path_378 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_136 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_379 As System.Windows.Shapes.Path
    Friend WithEvents Path_380 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_139 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_381 As System.Windows.Shapes.Path
    Friend WithEvents Path_382 As System.Windows.Shapes.Path
    Friend WithEvents Path_383 As System.Windows.Shapes.Path
    Friend WithEvents Path_384 As System.Windows.Shapes.Path
    Friend WithEvents Path_385 As System.Windows.Shapes.Path
    Friend WithEvents Path_386 As System.Windows.Shapes.Path
    Friend WithEvents Path_387 As System.Windows.Shapes.Path
    Friend WithEvents Path_388 As System.Windows.Shapes.Path
    Friend WithEvents Path_389 As System.Windows.Shapes.Path
    Friend WithEvents Path_390 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_150 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_391 As System.Windows.Shapes.Path
    Friend WithEvents Path_392 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_153 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_393 As System.Windows.Shapes.Path
    Friend WithEvents Path_394 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_156 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_395 As System.Windows.Shapes.Path
    Friend WithEvents Path_396 As System.Windows.Shapes.Path
    Friend WithEvents Path_397 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_160 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_398 As System.Windows.Shapes.Path
    Friend WithEvents Instructions As System.Windows.Controls.Viewbox
    Friend WithEvents Path_399 As System.Windows.Shapes.Path
    Friend WithEvents Path_400 As System.Windows.Shapes.Path
    Friend WithEvents Path_401 As System.Windows.Shapes.Path
    Friend WithEvents Path_402 As System.Windows.Shapes.Path
    Friend WithEvents Path_403 As System.Windows.Shapes.Path
    Friend WithEvents Path_404 As System.Windows.Shapes.Path
    Friend WithEvents Path_405 As System.Windows.Shapes.Path
    Friend WithEvents Path_406 As System.Windows.Shapes.Path
    Friend WithEvents Path_407 As System.Windows.Shapes.Path
    Friend WithEvents Path_408 As System.Windows.Shapes.Path
    Friend WithEvents Path_409 As System.Windows.Shapes.Path
    Friend WithEvents Path_410 As System.Windows.Shapes.Path
    Friend WithEvents Path_411 As System.Windows.Shapes.Path
    Friend WithEvents Path_412 As System.Windows.Shapes.Path
    Friend WithEvents Path_413 As System.Windows.Shapes.Path
    Friend WithEvents Path_414 As System.Windows.Shapes.Path
    Friend WithEvents Path_415 As System.Windows.Shapes.Path
    Friend WithEvents Path_416 As System.Windows.Shapes.Path
    Friend WithEvents Path_417 As System.Windows.Shapes.Path
    Friend WithEvents Path_418 As System.Windows.Shapes.Path
    Friend WithEvents Path_419 As System.Windows.Shapes.Path
    Friend WithEvents Path_420 As System.Windows.Shapes.Path
    Friend WithEvents Path_421 As System.Windows.Shapes.Path
    Friend WithEvents Path_422 As System.Windows.Shapes.Path
    Friend WithEvents Path_423 As System.Windows.Shapes.Path
    Friend WithEvents Path_424 As System.Windows.Shapes.Path
    Friend WithEvents Path_425 As System.Windows.Shapes.Path
    Friend WithEvents Path_426 As System.Windows.Shapes.Path
    Friend WithEvents Path_427 As System.Windows.Shapes.Path
    Friend WithEvents Path_428 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_192 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_429 As System.Windows.Shapes.Path
    Friend WithEvents Path_430 As System.Windows.Shapes.Path
    Friend WithEvents Path_431 As System.Windows.Shapes.Path
    Friend WithEvents Path_432 As System.Windows.Shapes.Path
    Friend WithEvents Path_433 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_198 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path_434 As System.Windows.Shapes.Path
    Friend WithEvents Path_435 As System.Windows.Shapes.Path
    Friend WithEvents LanvoRoLogo1 As System.Windows.Controls.Viewbox
    Friend WithEvents ML_LogoBckgrnd1 As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoWhite1 As System.Windows.Shapes.Path
    Friend WithEvents ML_LogoBlck2 As System.Windows.Shapes.Path
    Friend WithEvents ML1 As System.Windows.Controls.Viewbox
    Friend WithEvents M1 As System.Windows.Shapes.Path
    Friend WithEvents L1 As System.Windows.Shapes.Path
    Friend WithEvents TellyShineBlue As System.Windows.Shapes.Rectangle
    Friend WithEvents TellyShine2 As System.Windows.Shapes.Rectangle
    Friend WithEvents TellyShine3 As System.Windows.Shapes.Rectangle
    Friend WithEvents Waller1 As System.Windows.Shapes.Rectangle
    Friend WithEvents Waller2 As System.Windows.Shapes.Rectangle

End Class

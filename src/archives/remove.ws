windows auto update
avserve.exe
avserve2.exe
TaskMon
TrayX
d3dupdate.exe

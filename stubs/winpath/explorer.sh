#!/bin/sh
# Stand-in for the Windows file manager explorer.exe that PCF0N's "My Docs" starts by name (C:\Windows\explorer.exe,
# laid there by ./start, which puts C:\Windows on the PATH as Windows does): hands the folder to this desktop's
# opener (xdg-open), or prints it where there is none.
command -v xdg-open >/dev/null 2>&1 && exec xdg-open "$1"
echo "explorer: $1"

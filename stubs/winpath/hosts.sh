#!/bin/sh
# hosts.sh WINROOT: lays into a WINROOT the stand-ins of the Windows programs that the parts start, where the code
# starts them (run by ./start and by the tests' TestEnv.NewWinRoot, so that both use the same):
# - GARTAREL's "Assinatura" starts the signing program PCF03 from its development folder E:\AA2000\PCF03\PCF03\bin\Release;
# - PCF0N's e-Fatura starts Edge from Program Files (msedge.sh), "My Docs" explorer.exe from C:\Windows (explorer.sh);
# - GARTAREL's "Teclado" starts the FreeVK keyboard from E:\AA2000 PROGRAM\Beldavel\LaserWin (freevk.sh);
# - WELNORIA's "Indexação" starts the indexer e:\xpcf\pcfcdx.exe (stubs/pcfcdx): E:\xpcf is its build folder bin/pcfcdx.
# Mono runs an .exe given to Shell or Process.Start when it may execute.
set -e
root=$(cd "$(dirname "$0")/../.." && pwd) w=$1 s=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$w/e/AA2000/PCF03/PCF03/bin" "$w/c/Program Files/Microsoft/Edge/Application" "$w/c/Windows" \
  "$w/e/AA2000 PROGRAM/Beldavel/LaserWin"
ln -sfn "$root/bin/PCF03" "$w/e/AA2000/PCF03/PCF03/bin/Release"
ln -sfn "$s/msedge.sh" "$w/c/Program Files/Microsoft/Edge/Application/msedge.exe"
ln -sfn "$s/explorer.sh" "$w/c/Windows/explorer.exe"
ln -sfn "$s/freevk.sh" "$w/e/AA2000 PROGRAM/Beldavel/LaserWin/FreeVK.exe"
ln -sfn "$root/bin/pcfcdx" "$w/e/xpcf"

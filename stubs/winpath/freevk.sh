#!/bin/sh
# Stand-in for the FreeVK virtual keyboard that GARTAREL's toolbar "Teclado" starts from E:\AA2000 PROGRAM\Beldavel\LaserWin
# (linked there by ./start): a device-like host; starts this desktop's on-screen keyboard where there is one.
for k in onboard florence xvkbd; do command -v $k >/dev/null 2>&1 && exec $k; done
echo "FreeVK: no on-screen keyboard on this desktop"

#!/bin/sh
# Stand-in for the Microsoft Edge browser that PCF0N's e-Fatura button starts (C:\Program Files\Microsoft\Edge\Application\
# msedge.exe, linked there by ./start): hands the address to this desktop's browser, or prints it where there is none.
url=$(echo "$*" | sed 's/^ *//')
command -v xdg-open >/dev/null 2>&1 && exec xdg-open "$url"
echo "msedge: $url"

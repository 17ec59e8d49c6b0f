#!/bin/sh
# Stand-in for the installed LEGO MINDSTORMS EV3 software, a host program that can't be had here.
# It lays out, in the current folder, an empty MindstormsEV3.exe under the exact path that
# Form1_Load checks; under Mono on Linux that Windows path is a plain file name in the working folder.
# Usage: sh stubs/ev3-install.sh edu|home "Program Files"|"Program Files (x86)"
# Run it again with other arguments to lay another installation beside the first.
usage() { echo "usage: $0 edu|home \"Program Files\"|\"Program Files (x86)\"" >&2; exit 2; }
case "$1" in
    edu) edition="LEGO MINDSTORMS Edu EV3" ;;
    home) edition="LEGO MINDSTORMS EV3 Home Edition" ;;
    *) usage ;;
esac
case "$2" in
    "Program Files"|"Program Files (x86)") ;;
    *) usage ;;
esac
: > "C:\\$2\\LEGO Software\\$edition\\MindstormsEV3.exe"

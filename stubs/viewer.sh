#!/bin/sh
# Stand-in for the desktop's browser and PDF viewer. Where no viewer is set up (as under Xvfb),
# xdg-open falls back to $BROWSER: the start command and the tests point it here, and this notes
# what the program asked to open in opened.log in the working folder.
printf '%s\n' "$1" >> opened.log

#!/usr/bin/env bash
# Answers the dialog titled $1 as a person would: types $2 and presses Return, or presses Escape when no $2 is given.
# Mono leaves a closed dialog on the screen until its next dialog opens, so a window of that title that is there
# already is not answered. Keys sent before the dialog can take them are lost, so they are sent again every 5 seconds
# until the caller, its dialog closed, stops this script. A dialog that never opens under that title gets Escape.
# "ready" is printed once the earlier windows are known, for the caller to open the dialog after it. xdotool stops
# on a window destroyed while it searches, so the earlier windows are gathered from three searches.
title="^$1\$"
earlier=$(for search in 1 2 3; do xdotool search --name "$title" 2>/dev/null; done)
echo ready
for try in $(seq 600); do
	if xdotool search --onlyvisible --name "$title" 2>/dev/null | grep -qvxF "$earlier"; then
		while true; do
			sleep 0.5
			if [ $# -lt 2 ]; then
				xdotool key Escape
			else
				[ -z "$2" ] || xdotool type --delay 20 "$2"
				xdotool key Return
			fi
			sleep 5
		done
	fi
	sleep 0.2
done
xdotool key Escape

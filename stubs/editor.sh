#!/bin/sh
# Stand-in for the text editor (a host program) that PIA opens the configuration files,
# PMImpianti.PIA and TECNICI.PER with (gsEDITORASCII in INTERFACCIA.PER). It edits nothing: it
# records the file it was given, one line a call, in aperti-editor.log beside itself (or in
# $PIA_STUB_LOG) and exits.
printf '%s\n' "$*" >> "${PIA_STUB_LOG:-$(dirname "$0")/aperti-editor.log}"

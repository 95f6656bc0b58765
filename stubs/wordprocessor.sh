#!/bin/sh
# Stand-in for the word processor (a host program) that PIA hands its fee notes, letters and
# PMNote.PIA to (gsEDITOR in INTERFACCIA.PER). It opens nothing: it records the file it was
# given, one line a call, in aperti-wordprocessor.log beside itself (or in $PIA_STUB_LOG) and exits.
printf '%s\n' "$*" >> "${PIA_STUB_LOG:-$(dirname "$0")/aperti-wordprocessor.log}"

#!/usr/bin/env bash
# Lays out an OBVOLIN run folder in the working directory: a copy of the shipped files, where
# MONO_IOMAP finds the files that the code opens by their C:\My_setting\... names, and the Update
# folders for the updaters. Mono's file dialogs look up their start folder without that mapping,
# so the folders the code opens them in are also linked under their Windows names.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
mkdir -p C: && cp -r "$root/001_OBVOLIN/src/My_setting" C:/
mkdir -p C:/My_setting/3GX/MiteTor/Update/Current C:/My_setting/3GX/MiteTor/Update/Former
for folder in 'C:\My_setting\3GX' 'C:\My_setting\3GX\MiteTor\Update\Current' 'C:\My_setting\3GX\MiteTor\Update\Former'; do
  ln -s "${folder//\\//}" "$folder"
done

<?xml version="1.0" encoding="utf-8"?>
<!-- The application's style library: no styles, so every control keeps its own look. -->
<styleLibrary />

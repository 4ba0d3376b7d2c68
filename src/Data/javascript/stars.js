// Placeholder: the FX script stars.js is missing.

// Theme 'wonderland' for ECharts: a plain palette.
echarts.registerTheme('wonderland', {color: ['#4ea397', '#22c3aa', '#7bd9a5', '#d0648a', '#f58db2', '#f2b3c9']});
